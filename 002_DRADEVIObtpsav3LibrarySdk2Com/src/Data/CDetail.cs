namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
	/// <summary>
	/// Fault の detail要素
	/// </summary>
	public class CDetail
	{
		/// <summary>
		/// Result要素.
		/// </summary>
		public CResult Result;

		/// <summary>
		/// コンストラクタ
		/// </summary>
		public CDetail()
		{
			// Created up front so Result is never null after construction.
			this.Result = new CResult();
		}
	}
}
