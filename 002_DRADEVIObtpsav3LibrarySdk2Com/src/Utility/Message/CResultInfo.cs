/*
 * Result of a package-data setting, serialized as ResultInfo: an outcome code, a file error code,
 * and a list of per-entry setting errors.
 */
using System;
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
	// ResultInfo 
	[XmlTypeAttribute(TypeName="ResultInfo")]
	public class CResultInfo	
	{
		public	enum ResultEnum
		{
			Success = 0x00000000,
			FileError = 0x00000001,
			SetError = 0x00000002
		}
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]		
		public CResultInfo.ResultEnum Result;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string FileErrorCode;
		/// <summary>
		/// The array is written as a SetErrorList element holding one SetErrorInfo element per
		/// entry, using this namespace's serializable CSetErrorInfo.
		/// </summary>
		[XmlArrayAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified), XmlArrayItem("SetErrorInfo", Type=typeof(CSetErrorInfo), Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]		
		public CSetErrorInfo[] SetErrorList;		

		public CResultInfo()	
		{
		}
	}
}
