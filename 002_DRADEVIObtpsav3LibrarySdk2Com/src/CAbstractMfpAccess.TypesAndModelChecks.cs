using System;
using System.Text.RegularExpressions;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	public abstract partial class CAbstractMfpAccess
	{
		#region 種別 列挙型

		/// <summary>
		/// 指定リクエスト項目種別
		/// </summary>
		public enum ERequest_Itmes
		{
			/// <summary>
			/// 認証設定情報
			/// </summary>
			UserAuth,

			/// <summary>
			/// 生体認証情報
			/// </summary>
			BiometricAuthData,

			/// <summary>
			/// カード認証情報
			/// </summary>
			CardAuthData,

			/// <summary>
			/// 追跡情報
			/// </summary>
			Track,

			/// <summary>
			/// 短縮情報(個別宛)
			/// </summary>
			Abbr,

			/// <summary>
			/// 短縮情報(グループ宛)
			/// </summary>
			GroupAbbr,

			/// <summary>
			/// プログラムキー情報
			/// </summary>
			ProgramKey,

			/// <summary>
			/// S/MIME証明書情報(短縮宛)
			/// </summary>
			AbbrSmime,

			/// <summary>
			/// S/MIME証明書情報(プログラムキー宛)
			/// </summary>
			ProgramSmime,
			
			/// <summary>
			/// 顔認証情報
			/// </summary>
			Photo,

			/// <summary>
			/// デバイス情報
			/// </summary>
			DeviceInfo,

			/// <summary>
			/// ログ状態情報
			/// </summary>
			LogStatus,

			/// <summary>
			/// 短縮情報設定
			/// </summary>
			AbbrConfiguration,

			/// <summary>
			/// プログラムキー情報設定
			/// </summary>
			ProgramKeyConfiguration,

			/// <summary>
			/// コピー機能・ファンクションキー機能設定
			/// </summary>
			CopyProgramConfiguration,

			/// <summary>
			/// ページ表示名情報
			/// </summary>
			ProgramPageName,

			/// <summary>
			/// 時刻情報
			/// </summary>
			DateTimeSetting,

			/// <summary>
			/// 認証情報
			/// </summary>
			AuthenticationSetting,
				
			/// <summary>
			/// ライセンス
			/// </summary>
			ReferLicenceSetting,

			/// <summary>
			///	認証デバイス情報
			/// </summary>
			AuthDevieSetting,
				
			/// <summary>
			/// 送信機能の制限設定
			/// </summary>
			ScanSetting,

			/// <summary>
			/// 認証カウンタ情報
			/// </summary>
			AuthCounter,

			/// <summary>
			/// 追跡カウンタ情報
			/// </summary>
			TrackCounterInfo,

			/// <summary>
			/// 外部証明書情報
			/// </summary>
			ExternalCertificateDetails,

			/// <summary>
			/// 外部証明書本体
			/// </summary>
			ExternalCertificate,

			/// <summary>
			/// 全て
			/// </summary>
			All,
			/// <summary>
			/// 認証Allコマンド内部置換用
			/// </summary>
			AutheticationAll,
			/// <summary>
			/// アドレスAllコマンド内部置換用
			/// </summary>
			AddressAll
				
		}

		/// <summary>
		/// SendModeMethodの返却値用として、
		/// 宛先登録の可否の判定に使用する定数
		/// </summary>
		public enum ESupportedSendMode
		{
			/// <summary>
			/// 宛先登録OK。
			/// </summary>
			OK,

			/// <summary>
			/// 登録先のメーラー名が CorporateMail, IP-FAX(G3), IP-FAX(CLASSB)の場合、
			/// 半角小文字・数字・記号以外の文字。
			/// </summary>
			NOTSUPPORT_LATINCHAR,

			/// <summary>
			/// 宛先登録続行不可能
			/// </summary>
			NOTSUPPORT,
		}

		/// <summary>
		/// プレビュー画面パターン種別
		/// </summary>
		private enum E_PattanType
		{
			/// <summary>
			/// スキャンボックス
			/// </summary>
			Scan,
			/// <summary>
			/// コピーボックス
			/// </summary>
			Copy,
		}
		
		public enum E_WRITE_OPERATION {
			/// <summary>
			/// 宛先情報更新形態：Copy
			/// </summary>
			Copy,
			/// <summary>
			/// 宛先情報更新形態：Append
			/// </summary>
			Append,
			/// <summary>
			/// 宛先情報更新形態：Modifi
			/// </summary>
			Modifi
		}

		#endregion 種別 列挙型
		#region 関数

		/// <summary>
		/// OS識別
		/// （単一方式）
		/// Venus系かを判定する。
		/// </summary>
		/// <param name="strOid">sysObjecをトークンに分割した際の配列</param>
		public static bool IsVenusKronos(string strOid)
		{
			// Starts false, so any exception, including a null strOid making Regex.IsMatch throw,
			// is swallowed and reported as "not this family".
			bool blnResult = false;
			try
			{
				// Each table entry is inserted into the pattern as a regular expression, not as
				// literal text, so regex metacharacters in an entry keep their meaning. The "^"
				// and "$" anchors force a whole-string match.
				for (int i = 0, loopTo = mySysOidTblIsVenusKronos.Length - 1; i <= loopTo; i++)
				{
					if (Regex.IsMatch(strOid, "^" + mySysOidTblIsVenusKronos[i] + "$"))
						blnResult = true;
					if (blnResult)
						break;
				}

				// The generic table is tried only when no specific entry matched. An id found in
				// either table gives true.
				if (!blnResult)
				{
					for (int i = 0, loopTo1 = mySysOidTblIsVenusKronosGeneric.Length - 1; i <= loopTo1; i++)
					{
						if (Regex.IsMatch(strOid, "^" + mySysOidTblIsVenusKronosGeneric[i] + "$"))
							blnResult = true;
						if (blnResult)
							break;
					}
				}
			}
			catch (Exception ex)
			{
			}

			return blnResult;
		}

		/// <summary>
		/// OS識別
		/// （単一方式）
		/// Mnv/Zeus 5th かを判定する。
		/// </summary>
		/// <param name="strOid">sysObjecをトークンに分割した際の配列</param>
		public static bool IsMnvZeus5th(string strOid)
		{
			bool blnResult = false;
			try
			{
				// This uses the same anchored-regex rule as IsVenusKronos but with a single table
				// and no generic fallback.
				for (int i = 0, loopTo = mySysOidTblIsMnvZeus5th.Length - 1; i <= loopTo; i++)
				{
					if (Regex.IsMatch(strOid, "^" + mySysOidTblIsMnvZeus5th[i] + "$"))
						blnResult = true;
					if (blnResult)
						break;
				}
			}
			catch (Exception ex)
			{
			}

			return blnResult;
		}
		/// <summary>
		/// OS識別
		/// （単一方式）
		/// Psdn PH10 かを判定する。
		/// </summary>
		/// <param name="strOid">sysObjecをトークンに分割した際の配列</param>
		public static bool IsPsdnPh10(string strOid)
		{
			bool blnResult = false;
			try
			{
				// This uses the same anchored-regex rule as IsVenusKronos but with a single table
				// and no generic fallback.
				for (int i = 0, loopTo = mySysOidTblIsPsdnPh10.Length - 1; i <= loopTo; i++)
				{
					if (Regex.IsMatch(strOid, "^" + mySysOidTblIsPsdnPh10[i] + "$"))
						blnResult = true;
					if (blnResult)
						break;
				}
			}
			catch (Exception ex)
			{
			}

			return blnResult;
		}
		#endregion

		#region デリゲート

		/// <summary>
		/// 進捗状態を通知プロパティデリゲート
		/// </summary>
		/// <param name="progressValue">進捗</param>
		/// <param name="hostAddress">対象デバイスのホストアドレス</param>
		public delegate void OnProgressEventEventHandler(string hostAddress, double progressValue);
		#endregion

	}
}
