/*
 * Adapts the settings data held in m_Device to the destination model, its installed options and
 * its OpenAPI version (m_OapVersion), comparing against m_SourceDevice where the source matters.
 * The private update methods rewrite address entries, groups, program keys, users, tracks and
 * authentication settings in place, guided by destination capabilities and the m_AppOption
 * choices; updateForAsing returns false when copied users or tracks cannot fit the destination
 * limit. Inside updateForVersion the order matters: address entries are converted and their fax
 * numbers collected, then groups, and only then program keys, which need both number lists. The
 * public Convert methods translate function limit and no-auth print text between the true/false
 * form and the All/BlackOnly/Off form through ref arguments.
 */
using System;
using System.Collections.Specialized;
using System.Text.RegularExpressions;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// 一括反映クラスです

	/// </summary>
	public partial class CBulkCopyWrite : CAbstractMfpAccess
	{
		#region Private Method
        /// <summary>
        /// [一括]コピー元が同じ機種かどうかチェックします
        /// (同じ機種:true,違う機種:false)
        /// </summary>
        /// <returns></returns>
        private bool isSameDeviceSameOption()
        {
            // Returns true only when the model identifier, the HDD presence and the market area
            // all match between m_SourceDevice and m_Device. Any exception while reading these
            // nested settings, such as a missing object, lands in the empty catch and yields
            // false.
            String sourceDevcieSysOid = null;
            String targetDeviceSysOid = null;
            bool flgHddInstall = false;
            String strMarketArea = null;

            try
            {
                sourceDevcieSysOid = m_SourceDevice.SysObjectId;
                targetDeviceSysOid = m_Device.SysObjectId;

                // A source identifier ending in ".*" is treated as a pattern and matched against
                // the whole target identifier through checkSysOid. Any other source identifier
                // must equal the target one exactly, compared case-sensitively by String.Equals.
                if (!sourceDevcieSysOid.EndsWith(".*"))
                {
                    if (!sourceDevcieSysOid.Equals(targetDeviceSysOid))
                    {
                        return false;
                    }
                }
                else
                {
                    if(!checkSysOid(targetDeviceSysOid,sourceDevcieSysOid))
                    {
                        return false;
                    }
                }

                // HDD installの有無が違う場合、違う機種とする
                bool flgSourceHddInstall = m_SourceDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled;

                flgHddInstall = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled;
                if(flgSourceHddInstall != flgHddInstall)
                {
                    return false;
                }

                // MarketArea違う場合、違う機種とする
                String strSourceMarketArea = m_SourceDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea;
                strMarketArea = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea;

                // A null source area makes Equals throw, which the catch turns into false. A null
                // target area with a non-null source area simply compares unequal.
                if (!strSourceMarketArea.Equals(strMarketArea))
                {
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
            }

            return false;
        }

		/// <summary>
		/// 機種を考慮して、バージョン差を補います

		/// </summary>
		private void updateForVersion()
		{
			// 同じ機種に同じオプション積みの場合：(同じ機種:true,違う機種:false)
			bool flg = isSameDeviceSameOption();
            // bOptionsFaxIfaxResol records whether the destination may keep the 600x600 Ifax
            // resolution. It is true when the maximum Ifax resolution setting is exactly
            // "UltraSuperFine", or when the OpenAPI version is 51.x with a minor number above 1,
            // for example 51.2 but not 51.1 or 52.0. While it stays false, every Ifax address
            // entry and program key below has Resol600_600 forced to "false".
            bool bOptionsFaxIfaxResol = false;
			
			// 解像度600 *600以下
			var sDestIfaxMaxResolutionSetting = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Ifax.MaxResolutionSetting;
			if ("UltraSuperFine".Equals(sDestIfaxMaxResolutionSetting) )
			{
                bOptionsFaxIfaxResol = true;
			}
            else if (m_OapVersion.Major == 51 && m_OapVersion.Minor > 1)
            {
                bOptionsFaxIfaxResol = true;
            }


			// FC01 修正[変更]共通部分 ルールV024の導入漏れ対応 2013/09/18 start
			StringCollection colAbbrNo = new StringCollection();
			// colAbbrNo and colGroupNo collect the numbers of fax address entries and fax groups
			// as decimal strings. Both are passed to UpdateProgramKey, so they must be complete
			// before the program key loop starts.
			StringCollection colGroupNo = new StringCollection();
			// Print limits longer than seven characters become "9999999" when IsSupportEightDigits
			// rejects the destination identifier. The test is on string length, so "12345678"
			// becomes "9999999" while "1234567" is kept. A limit is only touched while its limit
			// switch is on, and tracks below follow the same rule.
			foreach (CUserInfo oAuthUserInfo in m_Device.DeviceData.Authentication.UserCollection)
			{
			    bool bDestTotalLimitMax = oAuthUserInfo.AuthUserSetting.TotalPrint.IsLimitOn;
			    if (bDestTotalLimitMax == true
			        && oAuthUserInfo.AuthUserSetting.TotalPrint.Limit.Length > 7
                    && !IsSupportEightDigits(m_Device.SysObjectId))
			    {
			        oAuthUserInfo.AuthUserSetting.TotalPrint.Limit = "9999999";
			    }
			}
			foreach (CTrackInfo oAuthTrackInfo in m_Device.DeviceData.Authentication.TrackCollection)
			{
			    bool bDestTotalLimitMax = oAuthTrackInfo.TrackSetting.TotalPrint.IsLimitOn;
			    if (bDestTotalLimitMax == true
			        && oAuthTrackInfo.TrackSetting.TotalPrint.Limit.Length > 7
                    && !IsSupportEightDigits(m_Device.SysObjectId))
			    {
			        oAuthTrackInfo.TrackSetting.TotalPrint.Limit = "9999999";
			    }
			}
			// The destination PKI mode is read once here. Both the address entry loop and the
			// program key loop use it to decide whether SMB credentials are cleared.
			bool destPki = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode;
            // FC01 修正[変更]共通部分 ルールV024の導入漏れ対応 2013/09/18 end
            foreach (CAbbr oAbbr in m_Device.DeviceData.Address.AbbrCollection)
			{
			    // OpenAPIバージョン(A3ZZ)用に、アドレス番号を変更
			    CVersionConvertUtility.UpdateAbbr(oAbbr, m_OapVersion);

                // FC01 修正[追加]共通部分 ルールV024の導入漏れ対応 2013/09/18 start
                if (CVersionConvertUtility.IsFaxAddress(oAbbr))
                {
                    // Convert.ToInt32 followed by ToString stores the number in plain decimal
                    // form, so text such as "0012" becomes "12". The number is read after
                    // UpdateAbbr has run on the entry, so it reflects whatever numbering that call
                    // leaves.
                    colAbbrNo.Add(Convert.ToInt32(oAbbr.AbbrNo).ToString());
                }
                // FC01 修正[追加]共通部分 ルールV024の導入漏れ対応 2013/09/18 end

                if (!bOptionsFaxIfaxResol && "Ifax".Equals(oAbbr.SendConfiguration.AddressInfo.SendMode))
                {
                    oAbbr.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600 =
                        "false";
                }
				
				// FC01 修正[追加]共通部分 ルールV033の導入漏れ対応 2013/09/27 start
				if(oAbbr.SendConfiguration.AddressInfo.ImageType == "Photo")
				{
					// Address entries with image type "Photo" get an empty image type, and
					// "Notset" becomes "Icon". Program keys below only get the "Notset" rewrite.
					oAbbr.SendConfiguration.AddressInfo.ImageType = "";
				}
				else if(oAbbr.SendConfiguration.AddressInfo.ImageType == "Notset")	// for bz#39726
				{
					oAbbr.SendConfiguration.AddressInfo.ImageType = "Icon";
				}
				// FC01 修正[追加]共通部分 ルールV033の導入漏れ対応 2013/09/27 end
				// FC01 修正[追加]共通部分 ルールV012の導入漏れ対応 2013/09/17 start
				if(oAbbr.SendConfiguration.AddressInfo.SendMode == "Fax")
				{
					// Line2, Line3 and Line4 are kept only when the destination reports support
					// for that fax line and the line is not set to "ReceiveOnly"; otherwise the
					// entry falls back to "None". Any other value passes through unchanged.
					// Example: an entry on "Line3" copied to a device whose third line is
					// "ReceiveOnly" ends with "None".
					switch (oAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine) 
					{
						case "Line2" :
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd == true &&
							    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting != "ReceiveOnly")
							{
								
							}
							else
							{
								oAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							}
							break;
						case "Line3" :
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd == true &&
							    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting != "ReceiveOnly")
							{
								
							}
							else
							{
							    oAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							}
							break;
						case "Line4" :
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th == true &&
							    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting != "ReceiveOnly")
							{
							    
							}
							else
							{
							    oAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							}
							break;
					}
				}
                // FC01 修正[追加]共通部分 ルールV012の導入漏れ対応 2013/09/17 end
				
				if (!IsCitrineS(m_Device.SysObjectId))
				{					
					// On destinations where IsCitrineS is false and PKI mode is on, SMB address
					// entries have their stored user name and password replaced by empty strings.
					// Other send modes are left alone.
					if(oAbbr.SendConfiguration.AddressInfo.SendMode == "Smb")
					{
						if(destPki == true)
						{
							oAbbr.SendConfiguration.AddressInfo.SmbMode.User = string.Empty;
							oAbbr.SendConfiguration.AddressInfo.SmbMode.Password = string.Empty;
						}
					}
				}
			}			
			// FC01 修正[変更]共通部分 ルールV024の導入漏れ対応 2013/09/18 start
			CVersionConvertUtility.UpdateGroup(m_Device.DeviceData.Address.GroupAbbrCollection, m_Device.DeviceData.Address.AbbrCollection, m_OapVersion);
            // FC01 修正[変更]共通部分 ルールV024の導入漏れ対応 2013/09/18 end
            foreach (CGroupAbbr oGroupAbbr in m_Device.DeviceData.Address.GroupAbbrCollection)
            {
                // Groups are collected only after UpdateGroup has processed them together with the
                // converted address entries, so colGroupNo holds the group numbers as they stand
                // after that call.
                if(oGroupAbbr.SendGroup == "Fax")
                {
                    colGroupNo.Add(Convert.ToInt32(oGroupAbbr.GroupAbbrNo).ToString());
                }
            }
			// Each program key first passes through UpdateProgramKey with the collected fax entry
			// and group numbers, the OpenAPI version and the same-model flag from
			// isSameDeviceSameOption. It then gets the same Ifax resolution, image type, fax line
			// and SMB credential rules as the address entries.
			foreach (CProgramKey oProgramKey in m_Device.DeviceData.Address.ProgramKeyCollection)
			{
				// OpenAPIバージョン(A3ZZ)用に、アドレス番号を変更
                CVersionConvertUtility.UpdateProgramKey(oProgramKey, colAbbrNo, colGroupNo, m_OapVersion, flg);

                if (!bOptionsFaxIfaxResol && "Ifax".Equals(oProgramKey.SendConfiguration.AddressInfo.SendMode))
                {
                    oProgramKey.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600 =
                        "false";
                }
				
				// FC01 修正[追加]共通部分 ルールV033対応 2013/10/02 start 
				if(oProgramKey.SendConfiguration.AddressInfo.ImageType == "Notset")	// for bz#39726
				{
					oProgramKey.SendConfiguration.AddressInfo.ImageType = "Icon";
				}
				// FC01 修正[追加]共通部分 ルールV033対応 2013/10/02 end
				// FC01 修正[追加]共通部分 ルールV012の導入漏れ対応 2013/09/17 start
				if(oProgramKey.SendConfiguration.AddressInfo.SendMode == "Fax")
				{
					// Same fax line rule as for address entries: Line2 to Line4 survive only on a
					// supported line that is not receive-only.
					switch (oProgramKey.FaxConfiguration.FaxCommonMode.CommLine.CommLine) 
					{
						case "Line2" :
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd == true &&
							    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting != "ReceiveOnly")
							{
								
							}
							else
							{
							    oProgramKey.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							}
							break;
						case "Line3" :
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd == true &&
							    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting != "ReceiveOnly")
							{
								
							}
							else
							{
							    oProgramKey.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							}
							break;
						case "Line4" :
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th == true &&
							    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting != "ReceiveOnly")
							{
							    
							}
							else
							{
							    oProgramKey.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							}
							break;
					}
				}
                // FC01 修正[追加]共通部分 ルールV012の導入漏れ対応 2013/09/17 end
				
				if (!IsCitrineS(m_Device.SysObjectId))
				{					
					if(oProgramKey.SendConfiguration.AddressInfo.SendMode == "Smb")
					{
						if(destPki == true)
						{
							oProgramKey.SendConfiguration.AddressInfo.SmbMode.User = string.Empty;
							oProgramKey.SendConfiguration.AddressInfo.SmbMode.Password = string.Empty;
						}
					}
				}
			}
			
			// UserAuth-Track
			CVersionConvertUtility.UpdateAuth(m_Device.DeviceData.Authentication, m_OapVersion, m_AppOption.BulkFunctionConvertUserSelect, m_Device.SysObjectId); //F71 ルールV011導入不足の対応 2013/09/24
			// 2lines相手(認証デバイス設定の3,4ライン等はTRUEに改修)
			if (m_OapVersion.Major < 4 || (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2))
			{
				// Runs only for OpenAPI versions below 4.2: 3.9 and 4.1 qualify, while 4.2 and 5.0
				// do not. The setting is passed by ref, so the call may replace the
				// AuthDeviceSetting object held in m_Device itself.
				CVersionConvertUtility.UpdateAuthDeviceSetting2Lines(ref m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, m_AppOption);
			}

		}
        /// <summary>
        /// 設定コピー時に、認証機能連携設定と最大データ数設定の値を調整
        /// </summary>
        /// <returns>true:調整OK, false:調整不可能</returns>
        private bool updateForAsing()
        {
            // Nothing is adjusted when authentication data is not being written. The method
            // returns true in every case it does not treat as impossible, and false only when the
            // copied users or tracks cannot fit the destination limit.
            if (m_WriteAuthentication == false)
            {
                return true;
            }
            //Device情報に認証種別がマイクロソフト・ノベル以外の場合は、
            //次へ。
            if(m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Oficio)
            {
                return true;
            }
            
            //コピー先がミドルサーバ認証の場合は、調整不要
            //管理ツールにおいて、認証機能連携設定をミドルサーバ認証とする場合には、「最大認証ユーザ登録数」を300にしてください、という表記があるため
            if (m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "MiddleServer"
                || m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsMiddleServerUse == true)
            {
                return true;
            }

            //Device情報に最大データ数が入ってない場合は、
            //最大データ数は、正しいのか、と判断できず、次へ。
            int maxAuthUser = 0;
            int maxEntry = 0;
            // maxAuthUser is the destination limit read from DeviceDataB02, and unparsable text
            // leaves it at 0. maxEntry is the limit carried in DeviceData, where null, empty, "0"
            // or unparsable text all give 0.
            if (int.TryParse(m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry, out maxAuthUser) == false)
            {
                maxAuthUser = 0;
            }
            CAuthentication authInfo = m_Device.DeviceData.Authentication;
            if (authInfo.AuthCapability.MaxEntry == null || authInfo.AuthCapability.MaxEntry.Length == 0 ||
                authInfo.AuthCapability.MaxEntry == "0" || int.TryParse(authInfo.AuthCapability.MaxEntry, out maxEntry) == false)
            {
                maxEntry = 0;
            }

            //Device情報に最大データ数が入ってる場合は、
            //認証種別の値をもとに、機種の「最大データ数」と比較し、
            //「最大データ数」を比較後小さいの値にして。
            if (maxEntry <= maxAuthUser && maxAuthUser > 0 && maxEntry > 0)
            {
                // Both limits are known and the copied limit is not above the destination's, so no
                // change is needed. For example, maxEntry 300 and maxAuthUser 1000 return here. A
                // zero on either side skips this shortcut and falls through to the count checks.
                return true;
            }

            //Device情報に採証ユーザー数で割り当てるユーザー名が入ってない場合は
            //調整不能の判断になる。次へ。
            int iAuthUserIndex;
            // AssignedAuthUser must be numeric to be adjusted. Text that int.TryParse rejects,
            // including an empty string, ends the method with true and no change.
            if (int.TryParse(authInfo.AuthSetting.AuthMode.AssignedAuthUser, out iAuthUserIndex) == false)
            {
                return true;
            }

            // The switch uses the mode in DeviceData, not the DeviceDataB02 mode tested at the
            // top. Modes without a case return true unchanged.
            switch (authInfo.AuthSetting.SimpleAuthenticateMode)
            {
                case CAuthSetting.EAuthModeSimple.NetWare:
                    // NetWare fails when users and tracks together exceed the limit, or when
                    // either count alone reaches it. With maxAuthUser 0 the second check always
                    // fails. Example: maxAuthUser 100, 30 users, 20 tracks and AssignedAuthUser
                    // 150. The total of 50 is within 100, neither count reaches 100, and because
                    // 150 is at least 100 the assignment becomes "30", the user count. With no
                    // users it becomes "1".
                    if (authInfo.UserCollection.Count + authInfo.TrackCollection.Count > maxAuthUser)
                    {
                        return false;
                    }

                    if (authInfo.UserCollection.Count >= maxAuthUser || authInfo.TrackCollection.Count >= maxAuthUser)
                    {
                        return false;
                    }

                    if (iAuthUserIndex >= maxAuthUser)
                    {
                        if (authInfo.UserCollection.Count == 0)
                        {
                            authInfo.AuthSetting.AuthMode.AssignedAuthUser = "1";
                        }
                        else
                        {
                            authInfo.AuthSetting.AuthMode.AssignedAuthUser = authInfo.UserCollection.Count.ToString();
                        }
                    }
                    break;
                case CAuthSetting.EAuthModeSimple.Unix:
                    // Unix fails when users exceed the limit. Otherwise AssignedAuthUser is set to
                    // the limit itself, for example "100" for maxAuthUser 100.
                    if (authInfo.UserCollection.Count > maxAuthUser)
                    {
                        return false;
                    }

                    //Adjust
                    authInfo.AuthSetting.AuthMode.AssignedAuthUser = maxAuthUser.ToString();
                    break;
                case CAuthSetting.EAuthModeSimple.Csv:
                case CAuthSetting.EAuthModeSimple.Ldap:
                    // Csv and Ldap check only the track count against the limit. On success the
                    // assignment restarts at "1".
                    if (authInfo.TrackCollection.Count > maxAuthUser)
                    {
                        return false;
                    }

                    //Adjust
                    authInfo.AuthSetting.AuthMode.AssignedAuthUser = "1";
                    break;
            }
            return true;
        }

		/// <summary>
		/// モノクロ機を考慮して、バージョン差を補います

		/// </summary>
		private void updateForMonochrome()
		{	//モノクロ機の場合、カラー印刷、カラーsendなどでDeviceが異常の状態になる。
			//ユーザー情報
            if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.Sensor.IsColor)
            {
                // カラーならば、対応不要
                return;
            }
			// On a destination whose sensor reports no color, every user gets color print,
			// black-and-white print and color send set to true, so none of these flags stays off.
			// Users whose manual address input is "FaxOnly" drop to "Off" on OpenAPI versions
			// below 4.2.
			foreach (CUserInfo oAuthUserInfo in m_Device.DeviceData.Authentication.UserCollection)
			{
			    if (oAuthUserInfo.AuthUserSetting.ColorPrint.IsPrint == false)
			    {
			        oAuthUserInfo.AuthUserSetting.ColorPrint.IsPrint = true;
			    }
			    if (oAuthUserInfo.AuthUserSetting.BwPrint.IsPrint == false)
			    {
			        oAuthUserInfo.AuthUserSetting.BwPrint.IsPrint = true;
			    }
			    if (oAuthUserInfo.AuthUserSetting.ColorSend.IsSend == false)
			    {
			        oAuthUserInfo.AuthUserSetting.ColorSend.IsSend = true;
			    }
                //PS-DevT2-V08-00009対応 2012/06/11 start
                if (oAuthUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                {
                    if (m_OapVersion.Major < 4 || (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2))
                    {
                        oAuthUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                    }
                }
                //PS-DevT2-V08-00009対応 2012/06/11 end

			}
			//Track情報
			foreach (CTrackInfo oAuthTrackInfo in m_Device.DeviceData.Authentication.TrackCollection)
			{
                // Tracks get the same three permission flags forced to true. Their function limits
                // are not touched here.
                if (oAuthTrackInfo.TrackSetting.ColorPrint.IsPrint == false)
                {
                    oAuthTrackInfo.TrackSetting.ColorPrint.IsPrint = true;
                }
                if (oAuthTrackInfo.TrackSetting.BwPrint.IsPrint == false)
                {
                    oAuthTrackInfo.TrackSetting.BwPrint.IsPrint = true;
                }
                if (oAuthTrackInfo.TrackSetting.ColorSend.IsSend == false)
                {
                    oAuthTrackInfo.TrackSetting.ColorSend.IsSend = true;
                }
			}

            // ルールV004の導入漏れ対応 2014/02/07 ColorLimit off start
            // アドレス帳、グループ短縮、プログラムキー情報
            foreach (CAbbr oAbbr in m_Device.DeviceData.Address.AbbrCollection)
            {
                // Address entries and program keys are relabelled only when they carry a fax
                // configuration with a network fax part. Every group is set to "Monochrome"
                // without any check.
                if (oAbbr.FaxConfiguration != null)
                {
                    if (oAbbr.FaxConfiguration.NetworkFaxMode != null)
                    {
                        oAbbr.FaxConfiguration.NetworkFaxMode.Model = "Monochrome";
                    }
                }
            }

            foreach (CGroupAbbr oGroupAbbr in m_Device.DeviceData.Address.GroupAbbrCollection)
            {
                oGroupAbbr.Model = "Monochrome";
            }

            foreach (CProgramKey oProgramKey in m_Device.DeviceData.Address.ProgramKeyCollection)
            {
                if (oProgramKey.FaxConfiguration != null)
                {
                    if (oProgramKey.FaxConfiguration.NetworkFaxMode != null)
                    {
                        oProgramKey.FaxConfiguration.NetworkFaxMode.Model = "Monochrome";
                    }
                }
            }
            // ルールV004の導入漏れ対応 2014/02/07 end

		}

        #region ライセンスグループ権限レベル調整
        /// <summary>
        /// 設定コピー時に、ライセンスグループ権限レベル設定の値を調整
        /// </summary>
        private void updateForReffer()
        {
            // Adjustment is skipped when m_WriteReferLicence is true or IsSupportReferLicence
            // reports no support. Users here come from DeviceDataB02, unlike the user loops in
            // updateForVersion and updateForMonochrome, which read DeviceData.
            if (m_WriteReferLicence == true
                || IsSupportReferLicence() == false)
            {
                return;
            }

            // ユーザー情報
            foreach (CUserInfo oAuthUserInfo in m_Device.DeviceDataB02.Authentication.UserCollection)
            {
                if (oAuthUserInfo.AuthUserSetting.ReferLicence != null // 該当項目が存在しない機種が存在するため、対象外機種は何も行わない
                    && oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList != null)
                {
                    CReferLicenceSetting destSetting = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting;
                    // EnableCount works as a bit mask, adding 2 for the level setting and 1 for
                    // the group setting. So 0 means neither, 1 only groups, 2 only level and 3
                    // both.
                    int EnableCount = 0;
                    int maxLevel = 0;
                    int tempLevel = 0;

                    // 有効な項目を数える
                    if (oAuthUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel)
                    {
                        EnableCount = EnableCount + 2;
                    }
                    if (oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup)
                    {
                        EnableCount = EnableCount + 1;
                    }

                    // グループ一覧を全て参照する
                    oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup = false;    // 機能ごと無効化
                    // The group feature and every enabled group are switched off. For those
                    // groups, the highest numeric possible level found in the destination
                    // ReferLicenceGroupList is kept in maxLevel. Groups with a non-numeric number
                    // or level add nothing, so maxLevel stays 0 if none qualify.
                    for (int i = oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count - 1; i >= 0; i = i - 1)
                    {
                        if (oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].IsEnable)
                        {
                            // 有効にされているグループについてグループ一覧の数値を比較する
                            oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].IsEnable = false;    // グループごと無効化
                            if (IsNumeric(oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].ReferGroupNo))
                            {
                                int groupindex = Convert.ToInt32(oAuthUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList[i].ReferGroupNo);
                                if (destSetting.ReferLicenceGroupList.Count >= groupindex
                                    && IsNumeric(destSetting.ReferLicenceGroupList[i].ReferPossibleLevel))
                                {
                                    tempLevel = Convert.ToInt32(destSetting.ReferLicenceGroupList[i].ReferPossibleLevel);
                                    if (maxLevel < tempLevel)
                                    {
                                        maxLevel = tempLevel;
                                    }
                                }
                            }
                        }
                    }

                    // With only groups enabled, the level setting takes over: it is switched on
                    // and set to the group maximum, for example "4" when the enabled groups allow
                    // 2 and 4. With 2 the level setting stays as it was, and with 0 only the group
                    // disabling above takes effect.
                    if (EnableCount == 1)
                    {
                        // 有効な項目が単一の場合、レベル値は有効化されているグループ一覧のレベル最大値
                        oAuthUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel = true;
                        oAuthUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(maxLevel);
                    }
                    else if (EnableCount == 3)
                    {
                        // 有効な項目がグループ一覧を含めて2つの場合、レベル一覧のレベル値と、有効化されているグループ一覧の
                        // レベル最大値を比べて高いほうのレベル値を反映する
                        if (IsNumeric(oAuthUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel))
                        {
                            // With both enabled, the existing numeric level competes with the
                            // group maximum, so a level of "3" against groups allowing 2 and 4
                            // gives "4". A non-numeric level is replaced by the group maximum.
                            tempLevel = Convert.ToInt32(oAuthUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel);
                            if (maxLevel < tempLevel)
                            {
                                maxLevel = tempLevel;
                            }
                        }
                        oAuthUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(maxLevel);
                    }
                }
            }
        }
        #endregion

        /// <summary>
        /// SysOidが指定した条件に合格かどうか
        /// </summary>
        /// <param name="strChack">チェックしたい文字</param>
        /// <param name="REG_SysOid">正規表現</param>
        /// <returns>正（true） 不正（false）</returns>
        private bool checkSysOid(string strChack, string REG_SysOid)
        {
            // strRet starts true, and only a match that completes and fails sets it false. A
            // pattern that Regex rejects with an exception therefore leaves the result true.
            bool strRet = true;
            // The pattern is anchored with ^ and $, so it must cover the whole identifier. Its
            // dots act as regex wildcards, so "1.2.*" matches "1.2.5" and also "1x2y5".
            try
            {
                // 含有チェック
                if (!Regex.IsMatch(strChack, "^" + REG_SysOid + "$"))
                {
                    strRet = false;
                }
            }
            catch (Exception)
            {
            }
            return strRet;
        }

		/// <summary>
		/// ＨＤＤを載せていない場合の必要な改良

		/// </summary>
		private void updateForNoneHDD()
		{
            // Applies only when authentication data is written and the source has an HDD while the
            // destination does not. Every other combination leaves the data unchanged.
            if (m_WriteAuthentication)
            {
                // ＨＤＤが入ってるか
                bool flgHdd_Sours = m_SourceDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled;
                bool flgHdd_Target = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled;

                if (flgHdd_Sours && !flgHdd_Target)
                {
                    // 100 is the fallback limit. The reassignment after a failed TryParse is
                    // needed because TryParse sets maxuser to 0 on failure.
                    int maxuser = 100;

                    // ユーザー情報の最大登録数を取得
                    if (m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry == null
                        || m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry.Length == 0)
                    {
                        maxuser = 100;  // DeviceData情報の最大登録数が取得できない場合は強制的に100を設定する
                    }
                    else if (int.TryParse(m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry, out maxuser) == false)
                    {
                        maxuser = 100;
                    }

                    // The assignment becomes one below the limit: a MaxEntry of "300" gives "299",
                    // and an empty or unparsable value gives "99".
                    maxuser = maxuser - 1;

                    // サーバー認証連携設定始め番号を最大登録数-1に設定
                    m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToString(maxuser);
                }
            }
		}
        #endregion

		/// <summary>
		/// Ｖ４にて、設定範囲を外する対応を行う

		/// </summary>
        /// <param name="oServerFunction">サーバ機能制限</param>
        public bool ConvertServerFunctionLimitV4ToV5(ref CFunctionLimit oServerFunction)
        {
            // Rewrites the five function limits of the passed object in place through the private
            // string overload. The method returns true in every case.
            oServerFunction.EnableCopy = ConvertServerFunctionLimitV4ToV5(oServerFunction.EnableCopy);
            oServerFunction.EnablePrint = ConvertServerFunctionLimitV4ToV5(oServerFunction.EnablePrint);
            oServerFunction.EnablePrintSend = ConvertServerFunctionLimitV4ToV5(oServerFunction.EnablePrintSend);
            oServerFunction.EnableFaxSend = ConvertServerFunctionLimitV4ToV5(oServerFunction.EnableFaxSend);
            oServerFunction.EnableScan = ConvertServerFunctionLimitV4ToV5(oServerFunction.EnableScan);
            return true;
        }

        /// <summary>
		/// 一括用のコンバート処理（Ｖ５からＶ４）

		/// </summary>
        /// <param name="IsDestMonochrome">[true: モノクロ, false:カラー](機種)</param>
		public bool ConvertServerFunctionLimitV5ToV4(ref CFunctionLimit oServerFunction, bool IsDestMonochrome)
		{
            // Same pattern in the reverse direction. IsDestMonochrome is passed for every field so
            // that "BlackOnly" values resolve per destination, and the method always returns true.
            oServerFunction.EnableCopy = ConvertServerFunctionLimitV5ToV4(oServerFunction.EnableCopy, IsDestMonochrome);
            oServerFunction.EnableFaxSend = ConvertServerFunctionLimitV5ToV4(oServerFunction.EnableFaxSend, IsDestMonochrome);
            oServerFunction.EnablePrint = ConvertServerFunctionLimitV5ToV4(oServerFunction.EnablePrint, IsDestMonochrome);
            oServerFunction.EnablePrintSend = ConvertServerFunctionLimitV5ToV4(oServerFunction.EnablePrintSend, IsDestMonochrome);
            oServerFunction.EnableScan = ConvertServerFunctionLimitV5ToV4(oServerFunction.EnableScan, IsDestMonochrome);
            return true;
		}

		/// <summary>
		/// 認証なし印刷可能選択がかわったため、適切な対応を行う

		/// </summary>
		/// <param name="sNoAuthPrintOn">認証なし印刷可能設定</param>
		public bool ConvertNoAuthPrintOnV5ToV4(ref string sNoAuthPrintOn)
		{
            // V5→V4：BlackOnlyを変換
		    if (sNoAuthPrintOn != "BlackOnly")
		    {
		        // Only "BlackOnly" is rewritten, and any other value is left as is. The return
		        // value is false on every path, so callers get the outcome only through the ref
		        // argument.
		        return false;
		    }

            // Monochrome destinations, judged by IsMonochrome from the OpenAPI version and
            // IsZusMnrvMonoMachine, turn "BlackOnly" into "True", the text Convert.ToString(true)
            // produces. The BluckOnlyIsTrue option does the same; otherwise the value becomes
            // "False".
            if (CVersionConvertUtility.IsMonochrome(m_OapVersion, m_Device.IsZusMnrvMonoMachine))
            {
                sNoAuthPrintOn = Convert.ToString(true);
            }
            else if (AppOption.BulkFunctionConvertBluckOnlyIsTrue)
            {
                sNoAuthPrintOn = Convert.ToString(true);
            }
            else
            {
                sNoAuthPrintOn = Convert.ToString(false);
            }

		    return false;
		}

        /// <summary>
		/// 認証なし印刷可能選択がかわったため、適切な対応を行う

		/// </summary>
		/// <param name="sNoAuthPrintOn">認証なし印刷可能設定</param>
		public bool ConvertNoAuthPrintOnV4ToV5(ref string sNoAuthPrintOn)
		{
		    // The comparison is case-insensitive through ToUpper, so "true", "True" and "TRUE" all
		    // match; the argument must not be null. Matching values become "True" when TrueIsColor
		    // is set and "BlackOnly" otherwise. Any other value becomes "False", and false is
		    // returned in every case.
		    if (sNoAuthPrintOn.ToUpper() == Convert.ToString(true).ToUpper())
		    {
		        //true対応モードをチェック
		        if (AppOption.BulkFunctionConvertTrueIsColor)
		        {
		            sNoAuthPrintOn = Convert.ToString(true);
		        }
		        else
		        {
		            sNoAuthPrintOn = "BlackOnly";
		        }
		    }
		    else
		    {
                sNoAuthPrintOn = Convert.ToString(false);
            }
			return false;
		}

        #region PrivateMethod
        /// <summary>
		/// サーバ機能制限

		/// </summary>
		private string ConvertServerFunctionLimitV4ToV5(string source)
		{
			// Off spellings and the empty string give "false". On spellings give "true" or
			// "BlackOnly", depending on BulkFunctionConvertTrueIsColor. Unknown text is returned
			// unchanged, and a null source matches no case and comes back as null.
			switch (source)
			{
				case "Off":
                case "False":
                case "false":
                case "":  // Off維持：IV6080
					return "false";	// Off

				case "All":
                case "On":
                case "True":
                case "true":
				    if(m_AppOption.BulkFunctionConvertTrueIsColor)
				    {
				        return "true";  // All
				    }
				    else
				    {
				        return "BlackOnly";
				    }
                default:
			        return source;
			}
		}
		/// <summary>
		/// サーバ機能制限

		/// </summary>
        /// <param name="IsDestMonochrome">ドラフトモード対応のため、機種[true:mono, false:color]</param>
		private string ConvertServerFunctionLimitV5ToV4(string source, bool IsDestMonochrome)
		{
			// Off spellings and the empty string give "false", and on spellings including "All"
			// give "true". "BlackOnly" gives "true" for monochrome destinations or when
			// BluckOnlyIsTrue is set, and "false" otherwise. Example: "BlackOnly" sent to a color
			// destination with the option off yields "false".
			switch (source)
			{
				case "Off":
                case "false":
                case "False":
                case "":  // Off維持：IV6080
					return "false";	// Off

				case "All":
				case "On":
                case "True":
                case "true":
					return "true";	// All

                case "BlackOnly":
                    if (IsDestMonochrome || m_AppOption.BulkFunctionConvertBluckOnlyIsTrue)
                    {// カラー以下
                        return "true";    // 通常はそのままだがやむを得ない
                    }
                    else
                    {
                        return "false";   // 匿名ユーザー対応
                    }
                default:
			        return source;
			}
		}
		
		/// <summary>
        /// arg5データ（ユーザー認証情報）の変換、updateUserFunctionLimitV4toV5
		/// </summary>
		private void updateUserFunctionLimitV4toV5()
		{
			CFunctionLimit oFunctionLimit;
			// Each user and the public user get their five limit fields ending in 2 filled from
			// the matching boolean flags, through convertFunctionLimitToV5 with the TrueIsColor
			// option. The boolean flags themselves are read but not changed.
			foreach (CUserInfo oAuthUserInfo in m_Device.DeviceData.Authentication.UserCollection)
			{
				oAuthUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oAuthUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy);
				oAuthUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oAuthUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend);
				oAuthUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oAuthUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint);
				oAuthUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oAuthUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend);
				oAuthUserInfo.AuthUserSetting.FunctionLimit.EnableScan2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oAuthUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan);
			}
			oFunctionLimit = m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit;
			oFunctionLimit.EnableCopy2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oFunctionLimit.IsEnableCopy);
			oFunctionLimit.EnableFaxSend2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oFunctionLimit.IsEnableFaxSend);
			oFunctionLimit.EnablePrint2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oFunctionLimit.IsEnablePrint);
			oFunctionLimit.EnablePrintSend2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oFunctionLimit.IsEnablePrintSend);
			oFunctionLimit.EnableScan2 = convertFunctionLimitToV5(m_AppOption.BulkFunctionConvertTrueIsColor, oFunctionLimit.IsEnableScan);
		}
		
		/// <summary>
        /// 修正内容IV20130162_1045対応
		/// </summary>
		private void updateFuriganaForV4ToV5()
		{
            // 候補言語なしになったため、現在は対応不要
		}

        /// <summary>
        /// 認証/印刷の認証しない場合の動作設定「通常」⇒「印刷＋メイン画面表示」対応
        /// updateAuthDefaultActionV4toV5
        /// </summary>
        private void ConvertAuthDefaultActionV4toV5()
        {
            // Only "PrintStart" is renamed to "PrintAndMainDisplay". Every other default action
            // stays as copied.
            if (m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction == "PrintStart")
            {
                m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "PrintAndMainDisplay";
            }
        }		
		/// <summary>
		/// arg5データ（ユーザー認証情報）の変換、updateTrackFunctionLimitV4toV5

		/// </summary>
		private void updateTrackFunctionLimitV4toV5()
		{

			// MONOCHROMEのみ
            if (CVersionConvertUtility.IsMonochrome(m_OapVersion, m_Device.IsZusMnrvMonoMachine))
			{
					// Muchi-trackをMono
				foreach (CTrackInfo oAuthTrackInfo in m_Device.DeviceData.Authentication.TrackCollection)
				{
                    // TRUE 場合  :【コピー】【プリント／送信】【プリント】 をALLにする
                    if (oAuthTrackInfo.TrackSetting.BwPrint.IsPrint)
                    {
                        // On monochrome destinations only the black-and-white print flag counts.
                        // True gives "All" for copy, print/send and print, and false gives "Off".
                        oAuthTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = "All";
                        oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = "All";
                        oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = "All";
                    }
                    else
                    {
                        // FALSE場合　　:【コピー】【プリント／送信】【プリント】をoffにする
                        oAuthTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = "Off";
                        oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = "Off";
                        oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = "Off";
                    }
				}
			}
			// COLOR
			else
			{
				// On color destinations the two print flags pick the value: both true or color
				// alone gives "All", black-and-white alone gives "BlackOnly", and neither gives
				// "Off". Example: ColorPrint false with BwPrint true sets all three to
				// "BlackOnly".
				foreach (CTrackInfo oAuthTrackInfo in m_Device.DeviceData.Authentication.TrackCollection)
				{
					// bz#38459の他に、モノクロずっと禁止での動作を行う
					// TRUE, TRUE 場合,                   : ALL
					if (oAuthTrackInfo.TrackSetting.ColorPrint.IsPrint && oAuthTrackInfo.TrackSetting.BwPrint.IsPrint)
					{
						oAuthTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = "All";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = "All";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = "All";
					}
					// TRUE, FALSE 場合　　               : BlackOnly
					else if (oAuthTrackInfo.TrackSetting.ColorPrint.IsPrint == false && oAuthTrackInfo.TrackSetting.BwPrint.IsPrint)
					{
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = "BlackOnly";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = "BlackOnly";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = "BlackOnly";
					}
					// FALSE, TRUE 場合　：ALL
					else if (oAuthTrackInfo.TrackSetting.ColorPrint.IsPrint && oAuthTrackInfo.TrackSetting.BwPrint.IsPrint == false)
					{
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = "All";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = "All";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = "All";
					}
					// FALSE, FALSE 場合　：OFF
					else
					{
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = "Off";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = "Off";
					    oAuthTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = "Off";
					}
				}
			}

            // Scan and fax send are set for every track on both kinds of destination, from the
            // color send flag alone. True gives "All", and false gives "BlackOnly".
            foreach (CTrackInfo oAuthTrackInfo in m_Device.DeviceData.Authentication.TrackCollection)
            {
                // Trueの場合、スキャンとファックス送信機能を「ALL」にする
                // Falseの場合、スキャンとファックス送信機能を「BLACKONLY」にする
                //
                //モノクロ機の場合は、OpenAPIで自動的マッピングするため、考慮不要

                // TRUE場合    : All
                if (oAuthTrackInfo.TrackSetting.ColorSend.IsSend)
                {
                    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableScan2 = "All";
                    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableFaxSend2 = "All";
                }
                else
                {// FALSE場合    : BlackOnly
                    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableScan2 = "BlackOnly";
                    oAuthTrackInfo.TrackSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
                }
            }
		}
		#endregion
	}
}
