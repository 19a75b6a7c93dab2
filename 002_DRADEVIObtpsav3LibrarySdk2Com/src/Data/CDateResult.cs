using DRADEVIO.bt.psa.v3.DataObjectV30B;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
	/// <summary>
	/// 大量設定日時設定クラス.
	/// </summary>
	public class CDateResult
	{
		/// <summary>
		/// 機器情報
		/// </summary>
		public CDevice Device;

		/// <summary>
		/// 成功か否か
		/// </summary>
		public bool IsSuccess;

		/// <summary>
		/// 設定結果
		/// </summary>
		public string ResultStatus;

		/// <summary>
		/// 出力ログファイル
		/// </summary>
		public string LogFile;
	}
}
