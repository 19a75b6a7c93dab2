/*
 * Serializable request for a bulk package-data setting, with XML type name AppReqSetPackageData.
 * It names the item set being sent, the operation, the file format and the start flag, and carries
 * operator credentials and a report destination.
 */
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
	// AppReqSetPackageData 
	[XmlTypeAttribute(TypeName="AppReqSetPackageData")]	
	public class CAppReqSetPackageData
	{
		/// <summary>
		/// Numbered 0 to 15 in order, with the same names and values as
		/// CDevRptSetPackageDataResult.RequestItemEnum.
		/// </summary>
		public enum RequestItemEnum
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
		public enum StartFlagEnum
		{
			/// <summary>
			/// On is 0 and Off is 1, so a zero-initialized field means On.
			/// </summary>
			On = 0x00000000,
			Off = 0x00000001
		}
		public enum OperationEnum
		{
			Add = 0x00000000,
			Change = 0x00000001,
			Delete = 0x00000002
		}
		public enum FileFormatEnum
		{
			Csv = 0x00000000,
			Xml = 0x00000001
		}

		public COperatorInfo OperatorInfo;		
		/// <summary>
		/// FileID starts at 1 rather than the default 0.
		/// </summary>
		public int FileID = 0x00000001;
		public string LockKey;
		public bool ActiveJobCheck;
		public RequestItemEnum RequestItem;
		public CReportInfo ReportInfo;
		public OperationEnum Operation;
		public FileFormatEnum FileFormat;
		public StartFlagEnum StartFlag;

        /// <summary>
        /// Creates both nested objects so callers can set their fields directly, and sets Add, Csv
        /// and On, which are also the enums' zero values.
        /// </summary>
        public CAppReqSetPackageData() 
		{
			this.OperatorInfo = new COperatorInfo();			
			this.ReportInfo = new CReportInfo();
			this.Operation = OperationEnum.Add;
			this.FileFormat = FileFormatEnum.Csv;
			this.StartFlag = StartFlagEnum.On;
		}   
	}
}
