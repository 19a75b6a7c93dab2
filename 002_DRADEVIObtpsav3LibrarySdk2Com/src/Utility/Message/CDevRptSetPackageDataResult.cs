using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
	// DevRptSetPackageDataResult 
	[XmlTypeAttribute(TypeName="DevRptSetPackageDataResult")]
	public class CDevRptSetPackageDataResult		
	{
		/// <summary>
		/// Covers only items 0 to 8; a result naming a later request item will not deserialize into
		/// this enum.
		/// </summary>
		public	enum RequestItemEnum
		{
			UserAuth = 0x00000000,
			BiometricAuthData = 0x00000001,
			CardAuthData = 0x00000002,
			Track = 0x00000003,
			Abbr = 0x00000004,
			GroupAbbr = 0x00000005,
			ProgramKey = 0x00000006,
			AbbrSmime = 0x00000007,
			ProgramSmime = 0x00000008
		}
		/// <summary>
		/// Unqualified form means these child elements are written and read without a namespace
		/// prefix.
		/// </summary>
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]		
		public CDevRptSetPackageDataResult.RequestItemEnum RequestItem;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public int FileID;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string MacAddress;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public CResultInfo ResultInfo;		

		public CDevRptSetPackageDataResult()	
		{
		}
	}
}
