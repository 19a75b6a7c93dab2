/*
 * Report destination of a package-data request, serialized as ReportInfo: an on/off switch, an
 * address and a port; Enable defaults to On (0).
 */
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
	// ReportInfo 
	[XmlTypeAttribute(TypeName="ReportInfo")]
	public class CReportInfo	
	{
		public	enum EnableEnum
		{
			On = 0x00000000,
			Off = 0x00000001
		}
		public CReportInfo.EnableEnum Enable;
		public string Address;
		public int PortNo;

		public CReportInfo()	
		{
		}
	}
}
