/*
 * Serializable pair of an ID and an error code, written as unqualified SetErrorInfo elements; both
 * fields default to null, unlike the Data version of CSetErrorInfo.
 */
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
	// SetErrorInfo 
	[XmlTypeAttribute(TypeName="SetErrorInfo")]
	public class CSetErrorInfo	
	{
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]		
		public string ID;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]		
		public string SetErrorCode;		

		public CSetErrorInfo()	
		{
		}
	}
}
