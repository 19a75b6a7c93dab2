/*
 * Device-side result report for a package-data setting, with XML type DevRptSetPackageDataResult:
 * the item processed, its file ID, the device MAC address, and a result holding per-entry errors.
 */
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
	// DevRptSetPackageDataResult 
	[XmlTypeAttribute(TypeName="DevRptSetPackageDataResult")]
	public class CDevRptSetPackageDataResult		
	{
		/// <summary>
		/// The same request items, names and values as CAppReqSetPackageData.RequestItemEnum.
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
			ProgramSmime = 0x00000008,
			DateTimeSetting = 0x00000009,
			AuthenticationSetting = 0x0000000A,
			ReferLicence = 0x0000000B,
			AuthDeviceSetting = 0x0000000C,
			ScanSetting = 0x0000000D,
			AuthCounter = 0x0000000E,
			TrackCounter = 0x0000000F
		}
		/// <summary>
		/// The Unqualified form writes each element without a namespace prefix, even when the type
		/// itself has a namespace.
		/// </summary>
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]		
		public CDevRptSetPackageDataResult.RequestItemEnum RequestItem;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public int FileID;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string MacAddress;
		[XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public CResultInfo ResultInfo;		

		/// <summary>
		/// XmlSerializer needs a public parameterless constructor; ResultInfo stays null until it
		/// is assigned.
		/// </summary>
		public CDevRptSetPackageDataResult()	
		{
		}
	}
}
