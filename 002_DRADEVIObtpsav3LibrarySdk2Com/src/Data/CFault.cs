using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data
{
	/// <summary>
	/// Fault クラス
	/// </summary>
	[XmlRoot("Fault")]
	public class CFault
	{
		/// <summary>
		/// faultcode要素.
		/// </summary>
		public string faultcode;

		/// <summary>
		/// faultstring要素.
		/// </summary>
		public string faultstring;

		/// <summary>
		/// detail要素.
		/// </summary>
		public CDetail detail;

		/// <summary>
		/// ErrorList要素.
		/// </summary>
		public CSetErrorList ErrorList;

		/// <summary>
		/// コンストラクタ
		/// </summary>
		public CFault()
		{
			this.detail = new CDetail();
			this.ErrorList = new CSetErrorList();
		}
	}//end 
}
