namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
	/// <summary>
	/// Result クラス
	/// </summary>
	public class CResult
	{
		/// <summary>
		/// ResultInfo要素.
		/// </summary>
		public string ResultInfo;

		/// <summary>
		/// FaultRequest要素.
		/// </summary>
		public string FaultRequest;

		/// <summary>
		/// ErrorDetails要素.
		/// </summary>
		public string ErrorDetails;

		/// <summary>
		/// ErrorDescription要素.
		/// </summary>
		public string ErrorDescription;
	}
}
