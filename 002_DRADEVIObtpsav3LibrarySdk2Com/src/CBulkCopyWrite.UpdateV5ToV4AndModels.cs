/*
 * Part of the bulk-copy writer that prepares the in-memory device data in m_Device before it is
 * written, then writes it to a Citrine-type device. The helpers convert function limits between
 * string values ("All", "BlackOnly", "Off", "true", "false") and boolean flags, copy biometric
 * data, and adjust authentication, card-type, fax and default-action values by model and by
 * IsOverVersionCommon checks. WriteToCitrin then runs a fixed sequence of package calls and
 * updates the m_ProgressValue, m_LastErrorApi and executed-count fields that the rest of the class
 * shares. Most helpers return nothing, or return a constant, and only change m_Device in place.
 */
using System ;

using DO30 = DRADEVIO.bt.psa.v3.DataObjectV30 ;
using DO30B = DRADEVIO.bt.psa.v3.DataObjectV30B ;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility ;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption ;
using DRADEVIO.OpenAPISDK ;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels ;

using Address = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address ;
using UserAuth = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth ;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>一括複製（書き込み）クラス</summary>
	public partial class CBulkCopyWrite : CAbstractMfpAccess
	{
		/// <summary>
		/// For each track, sets the boolean print and colour-send flags from the string function
		/// limits. Example: EnableCopy2 "BlackOnly" and every other limit "Off" gives ColorPrint
		/// false, BwPrint true and ColorSend false.
		/// </summary>
		private void updateTrackFunctionLimitV5toV4()
		{
			foreach(DO30B.Device.UserAuth.CTrackInfo track in m_Device.DeviceData.Authentication.TrackCollection) {
				track.TrackSetting.ColorPrint.IsPrint = true;
				track.TrackSetting.BwPrint.IsPrint = true;
				track.TrackSetting.ColorSend.IsSend = true;

				UserAuth.Parameter.CFunctionLimit function = track.TrackSetting.FunctionLimit;
				// "All" in any of copy, print or print-send takes priority over "BlackOnly" in
				// another, so "All" plus "BlackOnly" still allows colour print.
				if (function.EnableCopy2 == "All" || function.EnablePrint2 == "All" || function.EnablePrintSend2 == "All") {
					track.TrackSetting.ColorPrint.IsPrint = true;
					track.TrackSetting.BwPrint.IsPrint = true;
				} else if (function.EnableCopy2 == "BlackOnly" || function.EnablePrint2 == "BlackOnly" || function.EnablePrintSend2 == "BlackOnly") {
					track.TrackSetting.ColorPrint.IsPrint = false;
					track.TrackSetting.BwPrint.IsPrint = true;
				} else {
					track.TrackSetting.ColorPrint.IsPrint = false;
					track.TrackSetting.BwPrint.IsPrint = false;
				}

				// ColorSend stays true only when scan or fax-send is "All"; "BlackOnly" on both
				// still turns colour send off.
				if (function.EnableScan2 != "All" && function.EnableFaxSend2 != "All") {
					track.TrackSetting.ColorSend.IsSend = false;
				}
			}
		}

		/// <summary>
		/// Maps a boolean limit to a V5 string: false gives "Off" whatever the first argument is;
		/// true gives "All" when convertToEnableAll is set, otherwise "BlackOnly".
		/// convertFunctionLimitToV4 maps each of these back to a boolean.
		/// </summary>
		private string convertFunctionLimitToV5(bool convertToEnableAll, bool original)
		{
			if (original == false) {
				return "Off";
			}

			if (convertToEnableAll) {
				return "All";
			}

			return "BlackOnly";
		}

		// サーバ認証のerb_C3F、erb_C3Eはbool型
		private string convertFunctionLimitToV5ServerUser(bool convertToEnableAll, bool original)
		{
			// Same mapping as convertFunctionLimitToV5 but with "false" and "true" in place of
			// "Off" and "All"; a true original without convertToEnableAll still gives "BlackOnly".
			if (original == false) {
				return "false";
			}

			if (convertToEnableAll) {
				return "true";
			}

			return "BlackOnly";
		}

		/// <summary>
		/// Runs only for monochrome targets. Each "BlackOnly" string limit turns the matching
		/// boolean flag on, for every user and for the public user; any other value leaves that
		/// flag as it is. Equals is called on each user string, so these values must not be null
		/// there, while the public-user block compares with ==.
		/// </summary>
		private void updateUserFunctionLimitV5toV4()
		{
			if (CVersionConvertUtility.IsMonochrome(m_OapVersion, m_Device.IsZusMnrvMonoMachine)) {
				foreach(UserAuth.CUserInfo user in m_Device.DeviceData.Authentication.UserCollection) {
					if (user.AuthUserSetting.FunctionLimit.EnableCopy2.Equals("BlackOnly")) {
						user.AuthUserSetting.FunctionLimit.IsEnableCopy = true;
					}
					if (user.AuthUserSetting.FunctionLimit.EnableFaxSend2.Equals("BlackOnly")) {
						user.AuthUserSetting.FunctionLimit.IsEnableFaxSend = true;
					}
					if (user.AuthUserSetting.FunctionLimit.EnablePrint2.Equals("BlackOnly")) {
						user.AuthUserSetting.FunctionLimit.IsEnablePrint = true;
					}
					if (user.AuthUserSetting.FunctionLimit.EnablePrintSend2.Equals("BlackOnly")) {
						user.AuthUserSetting.FunctionLimit.IsEnablePrintSend = true;
					}
					if (user.AuthUserSetting.FunctionLimit.EnableScan2.Equals("BlackOnly")) {
						user.AuthUserSetting.FunctionLimit.IsEnableScan = true;
					}
				}

				DO30B.Device.UserAuth.Parameter.CFunctionLimit function = m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit;
				if (function.EnableCopy2 == "BlackOnly") {
					function.IsEnableCopy = true;
				}
				if (function.EnableFaxSend2 == "BlackOnly") {
					function.IsEnableFaxSend = true;
				}
				if (function.EnablePrint2 == "BlackOnly") {
					function.IsEnablePrint = true;
				}
				if (function.EnablePrintSend2 == "BlackOnly") {
					function.IsEnablePrintSend = true;
				}
				if (function.EnableScan2 == "BlackOnly") {
					function.IsEnableScan = true;
				}
			}

			return;
		}

		/// <summary>Citrin6次書き換えパッチ機器の認証機能制限をV4に変換</summary>
		private void updateFunctionLimitForV5Monochrom()
		{
			// Does nothing unless the target is monochrome and IsOpenAPIVer5 is set; otherwise
			// tracks, users and the auth setting are converted by the utility in that order.
			if (!CVersionConvertUtility.IsMonochrome(m_OapVersion, m_Device.IsZusMnrvMonoMachine) ||
				!m_Device.IsOpenAPIVer5) {
				return;
			}
			CVersionConvertUtility.updateTrackListFunctionLimitForV5Monochrom(m_Device.DeviceData.Authentication.TrackCollection);
			CVersionConvertUtility.updateUserListFunctionLimitForV5Monochrom(m_Device.DeviceData.Authentication.UserCollection);
			CVersionConvertUtility.updateAuthsettingFunctionLimitForV5Monochrom(m_Device.DeviceData.Authentication.AuthSetting);
		}

		/// <summary>Citrin6次書き換えパッチ機器の認証機能制限を一括複製機能制限生成オプションに基づきモノクロカラー関係なく機能制限を生成する</summary>
		private void updateFunctionLimitForV5ColorFromMonochrome()
		{
			// Skipped when BulkFunctionConvertTrueIsColor is set; otherwise tracks, users and the
			// auth setting are regenerated from m_AppOption.
			if (m_AppOption.BulkFunctionConvertTrueIsColor) {
				return;
			}
			CVersionConvertUtility.updateTrackInfoListFunctionLimitForV5ColorFromMonochrome(m_Device.DeviceData.Authentication.TrackCollection, m_AppOption);
			CVersionConvertUtility.updateUsetListFunctionLimitForV5ColorFromMonochrome(m_Device.DeviceData.Authentication.UserCollection, m_AppOption);
			CVersionConvertUtility.updateAuthSettingFunctionLimitForV5ColorFromMonochrome(m_Device.DeviceData.Authentication.AuthSetting, m_AppOption);
		}

		/// <summary>
		/// V5機用のBio認証データをV4、V3に変換する
		/// </summary>
		private void updateBioDataForV5toV4()
		{
			// Only when biometric auth devices are supported. When both AuthDataBio and
			// AuthDataBio2 hold data, Bio2 replaces Bio and AuthData only if the option is
			// BatVein. When only Bio2 holds data, it is always used. When Bio alone holds data, or
			// neither does, the user is left unchanged.
			if (isSupportAuthDeviceBiometric()) {
				// ユーザ認証情報のiniVein認証データをbatVein認証データにコピー
				foreach(UserAuth.CUserInfo user in m_Device.DeviceData.Authentication.UserCollection) {
					if ((user.UserAuthData.AuthDataBio != null && user.UserAuthData.AuthDataBio.Length > 0)
						&& (user.UserAuthData.AuthDataBio2 != null && user.UserAuthData.AuthDataBio2.Length > 0)) {
						// iniVeinとbatVeinの両方に登録されていて、batVeinを採用する場合
						if (m_AppOption.GetBioOption() == CAppOption.BioOptionEnum.BatVein) {
							user.UserAuthData.AuthDataBio = user.UserAuthData.AuthDataBio2;
							user.UserAuthData.AuthData = user.UserAuthData.AuthDataBio2;
						}
						continue;
					} else if ((user.UserAuthData.AuthDataBio == null || user.UserAuthData.AuthDataBio.Length <= 0)
						 && (user.UserAuthData.AuthDataBio2 != null && user.UserAuthData.AuthDataBio2.Length > 0)) {
						// batVeinだけに登録されている場合
						user.UserAuthData.AuthDataBio = user.UserAuthData.AuthDataBio2;
						user.UserAuthData.AuthData = user.UserAuthData.AuthDataBio2;
					}
				}
			}
		}

		/// <summary>
		/// 機能制限、2値カラーの変換
		/// </summary>
		/// <param name="convertBlackToTrue">true: BlackOnly -> true false -> false</param>
		/// <param name="original"></param>
		/// <returns></returns>
		private bool convertFunctionLimitToV4(bool convertBlackToTrue, string original)
		{
			// The match is case-sensitive: "True" and "true" give true, but "TRUE" goes to
			// default. A null string, "FaxOnly" or any other unlisted value also goes to default
			// and gives false. "BlackOnly" follows convertBlackToTrue.
			switch(original) {
				case "All":
				case "true":
				case "True":
					return true;
				case "BlackOnly":
					if (convertBlackToTrue) {
						return true;
					} else {
						return false;
					}
				case "Off":
				case "false":
				case "False":
					return false;
				default:
					return false;
			}
		}

		// +++++メソッド+++++
		private bool WriteToCitrin()
		{
			// 進捗処理
			updateTargetCount();
			// Each completed stage adds 3 to m_ProgressValue and raises the progress event with
			// the new total.
			m_ProgressValue += 3;
			RaiseProgressEvent(m_ProgressValue) ;
			int totalTarget = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount;
			if (totalTarget <= 0) {
				totalTarget = 1;
			}
			// Cleared only when the auth-device write fails. That failure does not stop the run,
			// but it skips the later Citrine user auth-data write.
			bool authWrote = true;
			// Receives the ref count from every delete call; its value is not read afterwards.
			int tmpValue = 0;

			// Any exception ends the write with false; m_LastErrorApi then keeps whatever the last
			// recorded step set.
			try {
				// ファイルIDのリセット
				m_FileID = 0;

				// 参照ライセンス情報設定書き込み
				if(m_WriteReferLicence) {
					// The refer-licence setting is written only when both m_WriteReferLicence and
					// IsOverVersionCommon(51, 3) hold.
					if (IsOverVersionCommon(51, 3)) {
						// 参照ライセンス情報設定書き込み
						if(!WriteDevicePermanentSetting_ReferLicence())	{
							m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence" ;
							return false;
						}
					}
				}
				m_ProgressValue += 3;
				RaiseProgressEvent(m_ProgressValue) ;

				// 認証
				if(m_WriteAuthentication) {
					// 認証設定取得
					if(!GetDataByPackage_AuthenticationSetting()) {
						// On each failure the failing step's name goes into m_LastErrorApi and the
						// method returns at once; writes made by earlier steps are not undone.
						m_LastErrorApi = "GetDevicePermanentSetting_Authentication" ;
						return false;
					}

					// Authentication is not written when the HDD option is not installed, or when
					// the simple authentication mode is anything other than Unauthorized; both
					// cases log ConflictAuthMode and report the same API name.
					if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled == false) {
						m_LastErrorApi = "GetDevicePermanentSetting_Authentication" ;
						myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictAuthMode"), "E");
						return false;
					} else {
						if (m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != DO30B.Device.UserAuth.CAuthSetting.EAuthModeSimple.Unauthorized) {
							m_LastErrorApi = "GetDevicePermanentSetting_Authentication" ;
							myLogger.UserLog(CAbstractMfpAccess.GetMessageResource("ConflictAuthMode"), "E");
							return false;
						}
					}

					// 認証デバイス設定削除
					if (!DeleteDevicePermanentSetting_AuthenticationServer_byPackage(m_Device.DeviceDataB02.Authentication.AuthSetting,
						m_Device.IsCtrTYOldMachine))
					{
						// Order within authentication: delete the auth servers, write the
						// settings, write the public user if used, fetch the settings again, then
						// write the auth device.
						m_LastErrorApi = "WriteDevicePermanentSetting_Authentication" ;
						return false;
					}
					// 認証設定書き込み
					if(!WriteDevicePermanentSetting_Authentication_byPackage())	{
						m_LastErrorApi = "WriteDevicePermanentSetting_Authentication" ;
						return false;
					}
					//「公共ユーザ」使用時の書き込み
					if(m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser){
						if (!this.WritePublicUser_byPackage()) {
							m_LastErrorApi = "WriteDevicePermanentSetting_Authentication" ;
							return false;
						}
					}

					// 認証設定再取得
					if(!GetDataByPackage_AuthenticationSetting()) {
						m_LastErrorApi = "GetDevicePermanentSetting_Authentication" ;
						return false;
					}

					if (IsOverVersionCommon(51, 2)) {
						// カードタイプ、IDドメイン管理設定は認証設定より後に行う
						if(!WriteDevicePermanentSetting_AuthDevice_byPackage()) {
							// A failure here only records the API name and clears authWrote; the
							// run continues.
							m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice" ;
							authWrote = false;
						}
					}

					// ユーザ情報認証情報削除 iC308でサーバ認証を指定するケースで必要となったため削除処理を追加
					if (!DeleteUser_byPackage(ref tmpValue, m_Device.DeviceDataB02.Authentication.UserCollection, false))
					{
						// Users and tracks listed in DeviceDataB02 are deleted here; the entries
						// from DeviceData are written later, after the addresses.
						m_LastErrorApi = "DeleteUserAuthSettingAll" ;
						return false;
					}

					// トラック情報認証情報削除
					if(!DeleteTrack_byPackage(ref tmpValue, m_Device.DeviceDataB02.Authentication.TrackCollection, false)) {
						m_LastErrorApi = "DeleteTrackSettingAll" ;
						return false;
					}
				}

				// 宛先
				if(m_WriteAddress) {
					// プログラムキー情報削除
					if(!DeleteProgramKey_byPackage(m_Device.DeviceDataB02.Address.ProgramKeyCollection, ref tmpValue, true)) {
						// Deletion runs program keys, then groups, then abbreviations;
						// registration below runs in the reverse order, followed by the S/MIME
						// data.
						m_LastErrorApi = "DeleteProgramKeyAll" ;
						return false;
					}
					// グループ宛先削除
					if(!DeleteGroupAbbr_byPackage(m_Device.DeviceDataB02.Address.GroupAbbrCollection, ref tmpValue, true)) {
						m_LastErrorApi = "DeleteGroupAbbrAll" ;
						return false;
					}
					// 宛先削除
					if(!DeleteAbbr_byPackage(m_Device.DeviceDataB02.Address.AbbrCollection, ref tmpValue, true)) {
						m_LastErrorApi = "DeleteAbbrAll" ;
						return false;
					}
				}
				// 宛先
				if(m_WriteAddress) {
					// 宛先書込み
					if(!RegistAbbr_byPackage(m_Device.DeviceData.Address.AbbrCollection, ref m_nAbbrExecutedCount, E_WRITE_OPERATION.Copy)) {
						m_LastErrorApi = "WriteAbbrByPackage" ;
						return false;
					}
					m_ProgressValue += 3;
					RaiseProgressEvent(m_ProgressValue) ;
					// グループ宛先書込み
					if(!RegistGroupAbbr_byPackage(m_Device.DeviceData.Address.GroupAbbrCollection, ref m_nGroupAbbrExecutedCount)) {
						m_LastErrorApi = "WriteGroupAbbrByPackage" ;
						return false;
					}
					m_ProgressValue += 3;
					RaiseProgressEvent(m_ProgressValue) ;
					// プログラムキー書込み
					if(!RegistProgramKey_byPackage(m_Device.DeviceData.Address.ProgramKeyCollection, ref m_nProgramKeyExecutedCount)) {
						m_LastErrorApi = "WriteProgramKeyByPackage" ;
						return false;
					}
					// 宛先Smime書込み
					if(!WriteAbbrSmime_byPackage(m_Device.DeviceData.Address.AbbrCollection, E_WRITE_OPERATION.Copy)) {
						m_LastErrorApi = "WriteAbbrSmimeByPackage" ;
						return false;
					}
					// プログラムキーSmime書込み
					if(!WriteProgramSmime_byPackage(m_Device.DeviceData.Address.ProgramKeyCollection)) {
						// Both S/MIME failures report the same API name, so m_LastErrorApi does
						// not tell them apart.
						m_LastErrorApi = "WriteAbbrSmimeByPackage" ;
						return false;
					}
					m_ProgressValue += 3;
					RaiseProgressEvent(m_ProgressValue) ;
				}

				// 認証
				if(m_WriteAuthentication) {
					// トラック情報相書き込み
					if(!WriteTrack_byPackageForAppend(ref m_nTrackExecutedCount, m_Device.DeviceData.Authentication.TrackCollection, true)) {
						// Tracks are written before users, and both are written after every
						// address step.
						m_LastErrorApi = "WriteTrackByPackage" ;
						return false;
					}
					m_ProgressValue += 3;
					RaiseProgressEvent(m_ProgressValue) ;

					// ユーザ認証情報書き込み
					if(!RegistUserAuthSetting_byPackage(ref m_nUserExecutedCount, m_Device.DeviceData.Authentication.UserCollection, true)) {
						m_LastErrorApi = "WriteUserByPackage" ;
						return false;
					}

					// 認証書込み成功は認証に関わる設定の一番最後なのでここで
					if (authWrote && IsOverVersionCommon(51, 2)) {
						// ユーザー情報は認証設定より後に行う
						if (!WriteUserAuthDataByPackage_Citrine(m_Device.DeviceData.Authentication.UserCollection ) )
						{
							m_LastErrorApi = "WriteUserByPackage" ;
							return false;
						}
					}

					m_ProgressValue += 3;
					RaiseProgressEvent(m_ProgressValue);

				}
			}
			catch(Exception) {
				return false;
			}

			return true;
		}

		/// <summary>
		/// Citrine用複製を行なう（モノクロ専用の対策を行なう）
		/// </summary>
		private void updateForMonochromeCitrine()
		{
			// モノクロ用の強力液晶向け設定共通
			foreach (UserAuth.CUserInfo user in m_Device.DeviceData.Authentication.UserCollection) {
				// プリント出力は固定
				if(user.AuthUserSetting.ColorPrint.IsPrint == false){
					user.AuthUserSetting.ColorPrint.IsPrint = true ;
				}
				if(user.AuthUserSetting.BwPrint.IsPrint == false){
					user.AuthUserSetting.BwPrint.IsPrint = true ;
				}

				//FunctionLimit2：ファクス専用は指定できない
				if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly") {
					user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
				}
			}
			foreach (UserAuth.CTrackInfo track in m_Device.DeviceData.Authentication.TrackCollection) {

				if (track.TrackSetting.ColorPrint.IsPrint == false) {
					track.TrackSetting.ColorPrint.IsPrint = true;
				}
				if (track.TrackSetting.BwPrint.IsPrint == false) {
					track.TrackSetting.BwPrint.IsPrint = true;
				}
			}

			// JapanDomestic対応：宛先登録画面の「モノクロ/カラー」切替時のfaxconfig変更対応
			foreach(Address.CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection) {
				// Only entries that have both a FaxConfiguration and a NetworkFaxMode are changed;
				// entries without them are skipped.
				if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.NetworkFaxMode != null) {
					abbr.FaxConfiguration.NetworkFaxMode.Model = "Monochrome";
				}
			}

			// グループ宛先を強制モノクロ系に
			foreach (Address.CGroupAbbr title in m_Device.DeviceData.Address.GroupAbbrCollection) {
				// Every group is set to "Monochrome" with no null check, unlike abbreviations and
				// program keys.
				title.Model = "Monochrome";
			}

			foreach(Address.CProgramKey pKey in m_Device.DeviceData.Address.ProgramKeyCollection) {
				if (pKey.FaxConfiguration != null && pKey.FaxConfiguration.NetworkFaxMode != null) {
					pKey.FaxConfiguration.NetworkFaxMode.Model = "Monochrome";
				}
			}

		}
		/// <summary>
		/// Citrine用複製を行なう（カラー複製関連対策を行なう）
		/// </summary>
		private void updateForCitrine()
		{
			// Citrine共通

			// ユーザー認証（サーバー認証）：FunctionLimit2：ファクス専用は指定できない
			if ("FaxOnly".Equals(m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput)) {
				m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput = "Off";
			}

			// The public-user and per-user FaxOnly changes apply only when IsCitrineS matches the
			// SysObjectId.
			if (IsCitrineS(m_Device.SysObjectId)) {
				// 公共ユーザー：FunctionLimit2：ファクス専用は指定できない
				if ("FaxOnly".Equals(m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput)) {
					m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
				}
				// ユーザー情報：FunctionLimit2：ファクス専用は指定できない
				foreach (UserAuth.CUserInfo user in m_Device.DeviceData.Authentication.UserCollection) {
					if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly") {
						user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
					}
				}
			}
		}

		/// <summary>
		/// 認証設定が複製可能かを判定する
		/// </summary>
		/// <returns></returns>
		/// <term>複製不能な条件</term><description>・異機種で認証デバイス認証を複製しようとしている</description>
		/// <term></term><description>・認証解除になる</description>
		private bool EnableChangeAuthSetting()
		{
			// Reads the source device's simple mode; only Unknown and Undefined block the copy,
			// and every other mode returns true.
			UserAuth.CAuthSetting.EAuthModeSimple authMode = m_SourceDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode;
			if (authMode == DO30B.Device.UserAuth.CAuthSetting.EAuthModeSimple.Unknown
				|| authMode == DO30B.Device.UserAuth.CAuthSetting.EAuthModeSimple.Undefined)
			{
				return false;
			}
			return true;
		}

		private bool updateForCitrineS()
		{
			// トラック認証の場合はユーザー認証の設定タブのチェックをONにする
			if (m_Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode == UserAuth.CAuthSetting.EAuthModeSimple.Track) {
				m_Device.DeviceData.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication = true;
			}

			// ユーザー情報の機能制限を許可にする
			if (m_Device.DeviceData.Authentication.UserCollection != null || m_Device.DeviceData.Authentication.UserCollection.Count == 0) {
				// Every listed function limit and colour send is turned on for every user; the
				// method always returns true.
				for(int i = m_Device.DeviceData.Authentication.UserCollection.Count -1; 0 <= i; i-- ) {
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableScan = true;               // スキャン
					m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableCopy = true;                // コピー
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFaxSend = true;             // ファクス送信
					m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableBox = true;                 // ボックス
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableScanToUsb = true;           // USBメモリースキャンプリント
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnablePrintSend = true;           // プリント／スキャン
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableAddressManualInput = true;  // 宛先手動入力
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnablePrintColorJobLimit = true;  // カラージョブ禁止
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableWebBrowser = true;          // ブラウザ使用可能
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableAuthDevice = true;			// EPP認証機器使用可能
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableMobilePrint = true;			// モバイルプリント使用可能
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableUsbRead = true;				// ファイル添付
					m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.ColorSend.IsSend = true;  // カラー受信可

				}
			}

			if (m_Device.DeviceData.Authentication.TrackCollection != null || m_Device.DeviceData.Authentication.TrackCollection.Count == 0) {
				// Colour send is turned on for every track.
				for (int i = m_Device.DeviceData.Authentication.TrackCollection.Count - 1; 0 <= i; i--) {
					m_Device.DeviceData.Authentication.TrackCollection[i].TrackSetting.ColorSend.IsSend = true;  // カラー受信可
				}
			}

			return true;
		}

		private bool updateForCitrineSAIO()
		{
			// トラック認証の場合はユーザー認証の設定タブのチェックをONにする
			if (m_Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode == UserAuth.CAuthSetting.EAuthModeSimple.Track) {
				m_Device.DeviceData.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication = true;
			}

			if (m_Device.DeviceData.Authentication.TrackCollection != null || m_Device.DeviceData.Authentication.TrackCollection.Count == 0) {
				for (int i = m_Device.DeviceData.Authentication.TrackCollection.Count - 1; 0 <= i; i--) {
					m_Device.DeviceData.Authentication.TrackCollection[i].TrackSetting.ColorSend.IsSend = true;  // カラー受信可
				}
			}

			return true;
		}

		/// <summary>
		/// When the target KeyMode is "VendorKM", the public user is turned on and set as the
		/// default login. KeyMode must not be null, since Equals is called on it.
		/// </summary>
		private void updateForMonochromeZeusRENNEVO()
		{
			// Zeus認証モノクロ（ML-K（日本オンリー出荷）機種）
			if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode.Equals("VendorKM")) {
				// 公共ユーザーは常時使用に設定する
				m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = true;
				m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin = true ;
			}
		}

		// 認証後の既定動作の値がZeusとVenusで異なるため、その対応を行なった
		private bool ConvertToVenus15()
		{
			// Since && binds tighter than ||, the first branch covers exactly 51.3, 51.4 and 51.5,
			// where MainDisplay becomes HomeScreen and PrintAndMainDisplay becomes PrintStart.
			// Every other version maps them the other way. The two checks in each branch compare
			// against different values, so a value is rewritten at most once. Always returns
			// false.
			if (m_OapVersion.Major == 51 && m_OapVersion.Minor == 3 ||
					m_OapVersion.Major == 51 && m_OapVersion.Minor == 4 ||
					m_OapVersion.Major == 51 && m_OapVersion.Minor == 5) {
				if (m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction == "MainDisplay") {
					m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "HomeScreen";
				}
				if (m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction == "PrintAndMainDisplay") {
					m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "PrintStart";
				}
			} else {
				if (m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction == "HomeScreen") {
					m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "MainDisplay";
				}
				if (m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction == "PrintStart") {
					m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "PrintAndMainDisplay";
				}
			}
			return false;
		}

		// 5次複数カード対応機種の場合の新規カードタイプ追加の処理
		private bool UpdateCardTypeForMnvZeus5th()
		{
			// With IsOverVersionCommon(5, 5), "Multiple" is replaced by this value at the device
			// level and for each user whose UserAuthData is not null. Each block has its own
			// catch, so an exception in the first still lets the user loop run. Always returns
			// false.
			string value = "ExtraCardType_143";
			if (IsOverVersionCommon(5, 5)) {
				try {
					if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType == "Multiple") {
						m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = value;
					}
				} catch(Exception) {	// 発生の可能性なし
				}
				try {
					foreach(UserAuth.CUserInfo user in m_Device.DeviceData.Authentication.UserCollection) {
						if (user.UserAuthData != null && user.UserAuthData.CardType == "Multiple") {
							user.UserAuthData.CardType = value;
						}
					}
				} catch(Exception) {	// 発生の可能性なし
				}
			}
			return false;
		}

		// 5次複数カード対応機種の場合／複数カードタイプを使用している場合、複数カードタイプを使用している機種に複製する制約の追加
		private bool CheckCardTypeMatch_Multiple()
		{
			try {
				// Returns false only when the DeviceDataB02 card type is multiple and the
				// DeviceData one is not. Example: with (5, 5) met, "ExtraCardType_143" against
				// "Multiple" gives true. Without it, a DeviceDataB02 value of "ExtraCardType_143"
				// is not treated as multiple, so the result is true. Any exception also gives
				// true.
				string sourceCardType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
				string destinationCardType = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
				if (IsOverVersionCommon(5, 5)) {
					if (sourceCardType == "ExtraCardType_143") {		// コピー元でカード複数対応を使っている場合
						sourceCardType = "Multiple";
					}
					if (destinationCardType == "ExtraCardType_143") {	// コピー先でカード複数対応の機種を選択している場合
						destinationCardType = "Multiple";
					}
				}
				if (sourceCardType == "Multiple") {	// コピー元でカード複数対応を使っている場合
					if (destinationCardType != "Multiple") {	// 複製先がカード複数対応機種でない場合
						return false;
					}
				}
			} catch(Exception) { // 発生の可能性なし
			}
			return true;
		}

		// ZeusS対応
		private bool UpdateForZuesS()
		{
			// ・ＺｅｕｓＱ以前：削除あり　　＠　 Ver5.1：パススルー
			// ・ＺｅｕｓＳ以降：パススルー　＠　Ver5.1：パススルー
			if (!IsOverVersionCommon(6, 1) |                          IsOverVersionCommon(51, 0)) {
				if (m_Device.DeviceData.Authentication.AuthSetting.CommonMode.LimitAction.Equals("Delete")) {
					m_Device.DeviceData.Authentication.AuthSetting.CommonMode.LimitAction = "Passing";
				}
			}
			return false;
		}

		// ZeusSZX0対応
		private bool UpdateForZeusSZX0()
		{
			// ・Ｚｅｕｓ　　：印刷する　 @　 Ver5.1：印刷する
			// ・ＺｅｕｓＳＺ：メイン画面 ＠　Ver5.1：印刷する
			if (!IsOverVersionCommon(6, 4) |                          IsOverVersionCommon(51, 0)) {
				// Under the same kind of condition with 6.4, PrintAndForceToBasicDisplay becomes
				// PrintAndMainDisplay.
				if (m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction == "PrintAndForceToBasicDisplay") {
					m_Device.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction = "PrintAndMainDisplay";
				}
			}

			// ・ＺｅｕｓＳＺ：空文字 　　　＠　 Ver5.1：1　空文字はIF仕様上エラーで弾かれたため1で対応
			if (!IsOverVersionCommon(6, 4) |                          IsOverVersionCommon(51, 0)) {
				// A ticket time that parses to 0 becomes "1". Values that are empty, null or not
				// integers fail TryParse and are left as they are.
				int tmp = 0;
				if (Int32.TryParse(m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime , out tmp)) {
					if (tmp == 0) {
						m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = "1";
					}
				}
				if (Int32.TryParse(m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2 , out tmp)) {
					if (tmp == 0) {
						m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2 = "1";
					}
				}
			} else {
				// 6.4以前からの複製の場合は、下記項目は参照されないため、nullをセットしておく
				m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = null;
			}

			return false;
		}

		/// <summary>
		/// True when the string parses as a double under the current culture; null or empty input
		/// gives false.
		/// </summary>
		private static bool IsNumeric(string sCheck)
		{
			double d;

			return double.TryParse(sCheck, out d) ;
		}
	}
}
