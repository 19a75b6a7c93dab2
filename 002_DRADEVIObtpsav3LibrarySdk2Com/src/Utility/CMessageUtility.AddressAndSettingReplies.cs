/*
 * Turns XML reply messages into the library's device data objects. The list methods select each
 * repeated element, pass its outer XML to a per-item method that deserializes it with
 * XmlSerializer, set edit flags, and add a copy to the caller's collection. The single-setting
 * methods find one element, deserialize it, and then patch fields from raw text nodes, filling
 * defaults when an element is absent. Every query uses an unprefixed descendant path, so it
 * matches an element with no namespace at any depth. SetAuthentication also writes the static
 * members IsTrackMode and CAbstractMfpAccess.NW2AsDestinationSupported, whose values outlive the
 * call.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using System;
using System.IO;
using System.Xml;
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
	public partial class CMessageUtility
	{
		/// <summary>
		/// Fills the caller's ReferLicenceGroup from the first ReferLicenceGroup element found
		/// anywhere in the message. When that element is absent, the object is left untouched.
		/// ReferGroupNo and ReferPossibleLevel are read directly, so a missing child throws and the
		/// catch ends the method with the remaining fields unset. ReferGroupName is optional and
		/// becomes an empty string when absent.
		/// </summary>
		public static bool SetReferLicenceGroup(string xmlMessage, string MessageNamespace, ref CReferLicenceGroup ReferLicenceGroup)
		{
			var xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			var nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			try
			{
				XmlNode xmlNode = xmlDocument.SelectSingleNode("//ReferLicenceGroup");
				if (xmlNode != null)
				{
					ReferLicenceGroup.ReferGroupNo = xmlDocument.SelectSingleNode("//ReferLicenceGroup/ReferGroupNo/text()").Value;
					if (xmlDocument.SelectSingleNode("//ReferLicenceGroup/ReferGroupName/text()") != null)
					{
						ReferLicenceGroup.ReferGroupName = xmlDocument.SelectSingleNode("//ReferLicenceGroup/ReferGroupName/text()").Value;
					}
					else
					{
						ReferLicenceGroup.ReferGroupName = "";
					}
					ReferLicenceGroup.ReferPossibleLevel = xmlDocument.SelectSingleNode("//ReferLicenceGroup/ReferPossibleLevel/text()").Value;
				}
			}
			catch (Exception)
			{
			}
			return false;
		}

		/// <summary>
		/// Copies the Support, MaxValue and UserEdit strings for the Abbr, GroupAbbr and ProgramKey
		/// limits into the sub-objects of Address. Any field assigned before an exception keeps its
		/// new value, and the method then returns false.
		/// </summary>
		public static bool SetAddressConfiguration(string xmlMessage, string MessageNamespace, CAddress Address, bool IsVlanEnable)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			try
			{
				// Only the presence of Abbr is checked, but GroupAbbr values are read in the same
				// block. A message with Abbr and without GroupAbbr throws on the first GroupAbbr
				// read, which leads to a false return.
				if (xmlDocument.SelectSingleNode("//Abbr") != null)
				{
					Address.AbbrConfiguration.Support = xmlDocument.SelectSingleNode("//Abbr/Support/text()").Value;
					Address.AbbrConfiguration.MaxValue = xmlDocument.SelectSingleNode("//Abbr/MaxValue/text()").Value;
					Address.AbbrConfiguration.UserEdit = xmlDocument.SelectSingleNode("//Abbr/UserEdit/text()").Value;
					Address.GroupAbbrConfiguration.Support = xmlDocument.SelectSingleNode("//GroupAbbr/Support/text()").Value;
					Address.GroupAbbrConfiguration.MaxValue = xmlDocument.SelectSingleNode("//GroupAbbr/MaxValue/text()").Value;
					Address.GroupAbbrConfiguration.UserEdit = xmlDocument.SelectSingleNode("//GroupAbbr/UserEdit/text()").Value;
					// With VLAN enabled, each reported maximum is halved and stored back as a
					// string. For example, MaxValue "1000" goes through Convert.ToInt32 to 1000,
					// divided by 2.0 gives 500, and is stored as "500". A non-numeric MaxValue
					// throws here.
					if (IsVlanEnable)
					{
						Address.AbbrConfiguration.MaxValue = (Convert.ToInt32(Address.AbbrConfiguration.MaxValue) / 2.0).ToString();
						Address.GroupAbbrConfiguration.MaxValue = (Convert.ToInt32(Address.GroupAbbrConfiguration.MaxValue) / 2.0).ToString();
					}
				}
				if (xmlDocument.SelectSingleNode("//ProgramKeyInfo") != null)
				{
					Address.ProgramKeyConfiguration.Support = xmlDocument.SelectSingleNode("//ProgramKeyInfo/Support/text()").Value;
					Address.ProgramKeyConfiguration.MaxValue = xmlDocument.SelectSingleNode("//ProgramKeyInfo/MaxValue/text()").Value;
					Address.ProgramKeyConfiguration.UserEdit = xmlDocument.SelectSingleNode("//ProgramKeyInfo/UserEdit/text()").Value;
					// The same halving applies to the program key limit. For example, "200" is
					// stored as "100".
					if (IsVlanEnable)
					{
						Address.ProgramKeyConfiguration.MaxValue = (Convert.ToInt32(Address.ProgramKeyConfiguration.MaxValue) / 2.0).ToString();
					}
				}
				return true;
			}
			catch (Exception)
			{
			}
			return false;
		}

		/// <summary>
		/// Appends one CAbbr to AbbrCollection for each Abbr element and returns the number of
		/// elements found. LoadXml runs before the try, so malformed XML throws to the caller, and
		/// a null collection returns 0 only after parsing succeeds. If one item fails to
		/// deserialize, the method returns 0, but items added before it stay in the collection.
		/// </summary>
		public static int SetAbbrList(string xmlMessage, string MessageNamespace, CAbbrCollection AbbrCollection)
		{
			XmlDocument xmlDocument = new XmlDocument();
			XmlNodeList xmlNodeList = null;
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			if (AbbrCollection == null)
			{
				return 0;
			}
			CAbbr cAbbr = null;
			try
			{
				xmlNodeList = xmlDocument.SelectNodes("//Abbr");
				foreach (XmlNode item in xmlNodeList)
				{
					cAbbr = new CAbbr();
					SetAbbr(item.OuterXml, MessageNamespace, ref cAbbr);
					// The certificate edit flag depends on whether the deserialized address
					// carries S/MIME data. If it does, the flag is NEW_IF_NOT_EXIST; otherwise it
					// is NEW.
					if (cAbbr.SendConfiguration.AddressInfo.IsSmimeExist())
					{
						cAbbr.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.NEW_IF_NOT_EXIST;
					}
					else
					{
						cAbbr.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.NEW;
					}
					AbbrCollection.Add(cAbbr.Copy());
				}
				return xmlNodeList.Count;
			}
			catch (Exception)
			{
				return 0;
			}
		}

		/// <summary>
		/// Uses the same pattern as SetAbbrList for BoxInfo elements, but sets no extra flags and
		/// does no duplicate check. The return value is the node count, or 0 on a null list or any
		/// deserialization failure.
		/// </summary>
		public static int SetBoxList(string xmlMessage, string MessageNamespace, CUserBoxList UserBoxList)
		{
			XmlDocument xmlDocument = new XmlDocument();
			XmlNodeList xmlNodeList = null;
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			if (UserBoxList == null)
			{
				return 0;
			}
			CBoxInfo cBoxInfo = null;
			try
			{
				xmlNodeList = xmlDocument.SelectNodes("//BoxInfo");
				foreach (XmlNode item in xmlNodeList)
				{
					cBoxInfo = new CBoxInfo();
					SetBox(item.OuterXml, MessageNamespace, ref cBoxInfo);
					UserBoxList.Add(cBoxInfo.Copy());
				}
				return xmlNodeList.Count;
			}
			catch (Exception)
			{
				return 0;
			}
		}

		/// <summary>
		/// Adds each GroupAbbr that the collection does not already contain by key. The return
		/// value counts every node found, skipped duplicates included. For example, 3 GroupAbbr
		/// elements of which 1 is already present adds 2 items and returns 3.
		/// </summary>
		public static int SetGroupAbbrList(string xmlMessage, string MessageNamespace, CGroupAbbrCollection GroupAbbrCollection)
		{
			XmlDocument xmlDocument = new XmlDocument();
			XmlNodeList xmlNodeList = null;
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			if (GroupAbbrCollection == null)
			{
				return 0;
			}
			CGroupAbbr cGroupAbbr = null;
			try
			{
				xmlNodeList = xmlDocument.SelectNodes("//GroupAbbr");
				foreach (XmlNode item in xmlNodeList)
				{
					cGroupAbbr = new CGroupAbbr();
					SetGroupAbbr(item.OuterXml, MessageNamespace, ref cGroupAbbr);
					// The duplicate test is made on the deserialized object before copying. Two
					// matching elements in the same message therefore add only the first.
					if (!GroupAbbrCollection.ContainsKey(cGroupAbbr))
					{
						GroupAbbrCollection.Add(cGroupAbbr.Copy());
					}
				}
				return xmlNodeList.Count;
			}
			catch (Exception)
			{
				return 0;
			}
		}

		/// <summary>
		/// Combines the duplicate check of SetGroupAbbrList with the S/MIME certificate flag of
		/// SetAbbrList. The flag is set only on keys not already present, and the return value is
		/// still the raw node count.
		/// </summary>
		public static int SetProgramKeyList(string xmlMessage, string MessageNamespace, CProgramKeyCollection ProgramKeyCollection)
		{
			XmlDocument xmlDocument = new XmlDocument();
			XmlNodeList xmlNodeList = null;
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			if (ProgramKeyCollection == null)
			{
				return 0;
			}
			CProgramKey cProgramKey = null;
			try
			{
				xmlNodeList = xmlDocument.SelectNodes("//ProgramKey");
				foreach (XmlNode item in xmlNodeList)
				{
					cProgramKey = new CProgramKey();
					SetProgramKey(item.OuterXml, MessageNamespace, ref cProgramKey);
					if (!ProgramKeyCollection.ContainsKey(cProgramKey))
					{
						if (cProgramKey.SendConfiguration.AddressInfo.IsSmimeExist())
						{
							cProgramKey.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.NEW_IF_NOT_EXIST;
						}
						else
						{
							cProgramKey.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.NEW;
						}
						ProgramKeyCollection.Add(cProgramKey.Copy());
					}
				}
				return xmlNodeList.Count;
			}
			catch (Exception)
			{
				return 0;
			}
		}

		/// <summary>
		/// Deserializes a whole BoxInfo fragment into a new CBoxInfo and replaces the caller's
		/// reference. There is no try block, so any XmlSerializer exception reaches the caller; for
		/// SetBoxList that means its catch.
		/// </summary>
		public static bool SetBox(string xmlMessage, string MessageNamespace, ref CBoxInfo box)
		{
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CBoxInfo));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlMessage));
			if (obj != null)
			{
				box = (CBoxInfo)obj;
				return true;
			}
			return false;
		}

		/// <summary>
		/// Works like SetBox for CAbbr, and also marks the result NEW_IF_NOT_EXIST so that later
		/// writes create the entry only when it is missing. The fragment passed in must be an Abbr
		/// element that the CAbbr serializer accepts as its root.
		/// </summary>
		public static bool SetAbbr(string xmlMessage, string MessageNamespace, ref CAbbr Abbr)
		{
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CAbbr));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlMessage));
			if (obj != null)
			{
				Abbr = (CAbbr)obj;
				Abbr.EditFlag = CEnumDefine.EEditFlag.NEW_IF_NOT_EXIST;
				return true;
			}
			return false;
		}

		/// <summary>
		/// Works the same way as SetAbbr, for a GroupAbbr fragment.
		/// </summary>
		public static bool SetGroupAbbr(string xmlMessage, string MessageNamespace, ref CGroupAbbr GroupAbbr)
		{
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CGroupAbbr));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlMessage));
			if (obj != null)
			{
				GroupAbbr = (CGroupAbbr)obj;
				GroupAbbr.EditFlag = CEnumDefine.EEditFlag.NEW_IF_NOT_EXIST;
				return true;
			}
			return false;
		}

		/// <summary>
		/// Works the same way as SetAbbr, for a ProgramKey fragment.
		/// </summary>
		public static bool SetProgramKey(string xmlMessage, string MessageNamespace, ref CProgramKey ProgramKey)
		{
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CProgramKey));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlMessage));
			if (obj != null)
			{
				ProgramKey = (CProgramKey)obj;
				ProgramKey.EditFlag = CEnumDefine.EEditFlag.NEW_IF_NOT_EXIST;
				return true;
			}
			return false;
		}

		/// <summary>
		/// Deserializes the first AuthSetting element, then corrects fields that the serializer
		/// result cannot be relied on for, using the raw XML. There is no try block, so a missing
		/// AuthSetting element, or a missing Copy, Print, PrintSend or Scan element, throws to the
		/// caller.
		/// </summary>
		public static bool SetAuthentication(string xmlMessage, string MessageNamespace, ref CAuthSetting AuthSetting)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode = xmlDocument.SelectSingleNode("//AuthSetting");
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CAuthSetting));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
			if (obj != null)
			{
				AuthSetting = (CAuthSetting)obj;
				AuthSetting.EditFlag = CEnumDefine.EEditFlag.NEW_IF_NOT_EXIST;
				// Sets the static IsTrackMode from the track type. This state is shared beyond
				// this call.
				IsTrackMode = CheckTrackMode(AuthSetting.TrackMode.TrackType);
				// Each optional FunctionLimit element follows one rule: when the element is
				// present, its text goes to the string property; when it is absent, the matching
				// boolean property is set to false. Copy, Print, PrintSend and Scan are treated as
				// required.
				CFunctionLimit functionLimit = AuthSetting.AuthMode.ServerSetting.FunctionLimit;
				XmlNode valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/AddressManualInput/text()");
				if (valueNode != null)
				{
					functionLimit.EnableAddressManualInput = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableAddressManualInput = false;
				}
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Box/text()");
				if (valueNode != null)
				{
					functionLimit.EnableBox = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableBox = false;
				}
				functionLimit.EnableCopy = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Copy/text()").Value;
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Fax/text()");
				if (valueNode != null)
				{
					functionLimit.EnableFaxSend = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableFaxSend = false;
				}
				functionLimit.EnablePrint = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Print/text()").Value;
				functionLimit.EnablePrintSend = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/PrintSend/text()").Value;
				functionLimit.EnableScan = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Scan/text()").Value;
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/ScanToUsb/text()");
				if (valueNode != null)
				{
					functionLimit.EnableScanToUsb = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableScanToUsb = false;
				}
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/WebBrowser/text()");
				if (valueNode != null)
				{
					functionLimit.EnableWebBrowser = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableWebBrowser = false;
				}
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/MobilePrint/text()");
				if (valueNode != null)
				{
					functionLimit.EnableMobilePrint = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableMobilePrint = false;
				}
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/UsbRead/text()");
				if (valueNode != null)
				{
					functionLimit.EnableUsbRead = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableUsbRead = false;
				}
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/FileUpload/text()");
				if (valueNode != null)
				{
					functionLimit.EnableFileUpload = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableFileUpload = false;
				}
				valueNode = xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/FileDownload/text()");
				if (valueNode != null)
				{
					functionLimit.EnableFileDownload = valueNode.Value;
				}
				else
				{
					functionLimit.IsEnableFileDownload = false;
				}
				// Any of the three ID-and-password simple modes turns off the static
				// NW2AsDestinationSupported flag. Nothing in this method sets it back to true.
				if (AuthSetting.SimpleAuthenticateMode.Equals(CAuthSetting.EAuthModeSimple.MFD_ID_AND_PASSWORD_SIMPLEAUTH) || AuthSetting.SimpleAuthenticateMode.Equals(CAuthSetting.EAuthModeSimple.MFD_ID_AND_PASSWORD_SERVERAUTH) || AuthSetting.SimpleAuthenticateMode.Equals(CAuthSetting.EAuthModeSimple.SERVER_ID_AND_PASSWORD))
				{
					CAbstractMfpAccess.NW2AsDestinationSupported = false;
				}
				// The IP range list is rebuilt from the raw XML only when no-auth printing is on
				// and the filter allows. In that case the deserialized list is cleared first so
				// that entries are not doubled.
				if (AuthSetting.CommonMode.IsNoAuthPrintOn && AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow)
				{
					AuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();
					XmlNodeList xmlNodeList = xmlDocument.SelectNodes("//AddressRange");
					CAddressRange cAddressRange = null;
					XmlNode rangeValueNode = null;
					foreach (XmlNode item in xmlNodeList)
					{
						cAddressRange = new CAddressRange();
						// Each AddressRange is loaded into its own document so that the descendant
						// paths below see only that range. Index, StartAddress or EndAddress is
						// left at its default when absent.
						XmlDocument rangeDocument = new XmlDocument();
						rangeDocument.LoadXml(item.OuterXml);
						rangeValueNode = rangeDocument.SelectSingleNode("//AddressRange/Index/text()");
						if (rangeValueNode != null)
						{
							cAddressRange.Index = rangeValueNode.Value;
						}
						rangeValueNode = rangeDocument.SelectSingleNode("//AddressRange/StartAddress/text()");
						if (rangeValueNode != null)
						{
							cAddressRange.StartAddress = rangeValueNode.Value;
						}
						rangeValueNode = rangeDocument.SelectSingleNode("//AddressRange/EndAddress/text()");
						if (rangeValueNode != null)
						{
							cAddressRange.EndAddress = rangeValueNode.Value;
						}
						AuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(cAddressRange.Copy());
					}
				}
				// An absent element gets an explicit default instead of whatever the deserialized
				// object holds: false for each flag, and "All" for AuthAndPrintAction.
				if (xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/EnableHomeAddress/text()") == null)
				{
					AuthSetting.AuthMode.IsEnableHomeAddress = false;
				}
				if (xmlDocument.SelectSingleNode("//AuthSetting/AuthMode/EnableURLDestination/text()") == null)
				{
					AuthSetting.AuthMode.IsEnableURLDestination = false;
				}
				if (xmlDocument.SelectSingleNode("//AuthSetting/AuthAndPrintSetting/AuthAndPrintAction/text()") == null)
				{
					AuthSetting.AuthAndPrintSetting.AuthAndPrintAction = "All";
				}
				if (xmlDocument.SelectSingleNode("//AuthSetting/AuthAndPrintSetting/AuthAndPrintEnable/text()") == null)
				{
					AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable = false;
				}
				if (xmlDocument.SelectSingleNode("//AuthSetting/AuthAndPrintSetting/AuthActionForceToBasicDisplay/text()") == null)
				{
					AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay = false;
				}
				return true;
			}
			return false;
		}

		/// <summary>
		/// Returns false when no InternalWebServer element exists or when deserialization throws.
		/// If deserialization yields null, the method still returns true and the caller's object is
		/// unchanged.
		/// </summary>
		public static bool SetInternalWebServer(string xmlMessage, string MessageNamespace, ref CInternalWebServer InternalWebServer)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode;
			try
			{
				xmlNode = xmlDocument.SelectSingleNode("//InternalWebServer");
				if (xmlNode == null)
				{
					return false;
				}
				XmlSerializer xmlSerializer = new XmlSerializer(typeof(CInternalWebServer));
				object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
				if (obj != null)
				{
					InternalWebServer = (CInternalWebServer)obj;
				}
				return true;
			}
			catch (Exception)
			{
			}
			xmlNode = null;
			return false;
		}

		/// <summary>
		/// Deserializes the first AuthDevice element, then adds defaults that depend on the device
		/// kind. A missing AuthDevice element throws to the caller.
		/// </summary>
		public static bool SetAuthDevice(string xmlMessage, string MessageNamespace, ref CAuthDeviceSetting AuthDeviceSetting)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode = xmlDocument.SelectSingleNode("//AuthDevice");
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CAuthDeviceSetting));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
			if (obj != null)
			{
				AuthDeviceSetting = (CAuthDeviceSetting)obj;
				if (AuthDeviceSetting.IsBiometric())
				{
					// A biometric device with an empty device type gets the default type "Au101".
					if (AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals(""))
					{
						AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = "Au101";
					}
				}
				else if (AuthDeviceSetting.IsSsfc())
				{
					// For an Ssfc device, the text of every DiscriminationCode and CompanyCode
					// element in the message is appended to the lists, after anything the
					// serializer already put there.
					XmlNodeList xmlNodeList = xmlDocument.SelectNodes("//DiscriminationCode");
					CDiscriminationCodeinf cDiscriminationCodeinf;
					foreach (XmlNode item in xmlNodeList)
					{
						cDiscriminationCodeinf = new CDiscriminationCodeinf();
						cDiscriminationCodeinf.DiscriminationCode = item.InnerText;
						AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(cDiscriminationCodeinf.Copy());
					}
					xmlNodeList = xmlDocument.SelectNodes("//CompanyCode");
					CCompanyCodeinf cCompanyCodeinf;
					foreach (XmlNode companyCodeNode in xmlNodeList)
					{
						cCompanyCodeinf = new CCompanyCodeinf();
						cCompanyCodeinf.CompanyCode = companyCodeNode.InnerText;
						AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList.Add(cCompanyCodeinf.Copy());
					}
				}
				// When a card device reports no CardType but lists enabled types, CardType and
				// CardType2 are derived from that list.
				if (AuthDeviceSetting.IsCard() && string.IsNullOrEmpty(AuthDeviceSetting.CardAuthSetting.CardType) && AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 0)
				{
					bool hasMifare = false;
					bool hasAndroid = false;
					foreach (CEnableCardType enableCardType in AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
					{
						switch (enableCardType.CardType)
						{
							case "Mifare":
								hasMifare = true;
								break;
							case "Android":
								hasAndroid = true;
								break;
						}
					}
					// If both Mifare and Android are enabled, they become CardType and CardType2
					// respectively. For example, the list [Mifare, Android] gives CardType
					// "Mifare" and CardType2 "Android".
					if (hasMifare && hasAndroid)
					{
						if (string.IsNullOrEmpty(AuthDeviceSetting.CardAuthSetting.CardType))
						{
							AuthDeviceSetting.CardAuthSetting.CardType = "Mifare";
						}
						if (string.IsNullOrEmpty(AuthDeviceSetting.CardAuthSetting.CardType2))
						{
							AuthDeviceSetting.CardAuthSetting.CardType2 = "Android";
						}
					}
					else
					{
						// Otherwise the first type that is neither Mifare nor Android becomes
						// CardType, and a Mifare or Android entry becomes CardType2. For example,
						// the list [X, Mifare] gives CardType "X" and CardType2 "Mifare".
						foreach (CEnableCardType enableCardType2 in AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
						{
							if (string.IsNullOrEmpty(AuthDeviceSetting.CardAuthSetting.CardType) && !(enableCardType2.CardType == "Mifare") && !(enableCardType2.CardType == "Android"))
							{
								AuthDeviceSetting.CardAuthSetting.CardType = enableCardType2.CardType;
							}
							if (enableCardType2.CardType == "Mifare")
							{
								AuthDeviceSetting.CardAuthSetting.CardType2 = "Mifare";
							}
							else if (enableCardType2.CardType == "Android")
							{
								AuthDeviceSetting.CardAuthSetting.CardType2 = "Android";
							}
						}
					}
					// If only a Mifare or Android entry was found, it moves up to CardType. For
					// example, the list [Android] first gives CardType2 "Android", and this step
					// turns that into CardType "Android" with CardType2 empty.
					if (!string.IsNullOrEmpty(AuthDeviceSetting.CardAuthSetting.CardType2) && string.IsNullOrEmpty(AuthDeviceSetting.CardAuthSetting.CardType))
					{
						AuthDeviceSetting.CardAuthSetting.CardType = AuthDeviceSetting.CardAuthSetting.CardType2;
						AuthDeviceSetting.CardAuthSetting.CardType2 = string.Empty;
					}
				}
				return true;
			}
			return false;
		}

		/// <summary>
		/// Deserializes the first DateTime element and replaces the caller's object. A missing
		/// element throws to the caller.
		/// </summary>
		public static bool SetDateTime(string xmlMessage, string MessageNamespace, ref CDateTimeSetting DateTimeSetting)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode = xmlDocument.SelectSingleNode("//DateTime");
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CDateTimeSetting));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
			if (obj != null)
			{
				DateTimeSetting = (CDateTimeSetting)obj;
				return true;
			}
			return false;
		}

		/// <summary>
		/// Deserializes the first TsiConfiguration element and replaces the caller's object. A
		/// missing element throws to the caller.
		/// </summary>
		public static bool SetTsi(string xmlMessage, string MessageNamespace, ref CTsi Tsi)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode = xmlDocument.SelectSingleNode("//TsiConfiguration");
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CTsi));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
			if (obj != null)
			{
				Tsi = (CTsi)obj;
				return true;
			}
			return false;
		}

		/// <summary>
		/// Deserializes the first Fax element, then overwrites each of the Line2, Line3 and Line4
		/// settings from raw text when that element is present. Absent lines keep the deserialized
		/// value.
		/// </summary>
		public static bool SetFax(string xmlMessage, string MessageNamespace, ref CPermanentFax fax)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode = xmlDocument.SelectSingleNode("//Fax");
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CPermanentFax));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
			if (obj != null)
			{
				fax = (CPermanentFax)obj;
				XmlNode valueNode = xmlDocument.SelectSingleNode("//Fax/MultiLinesSetting/LineSetting/Line2Setting/text()");
				if (valueNode != null)
				{
					fax.MultiLinesSetting.LineSetting.Line2Setting = valueNode.Value;
				}
				valueNode = xmlDocument.SelectSingleNode("//Fax/MultiLinesSetting/LineSetting/Line3Setting/text()");
				if (valueNode != null)
				{
					fax.MultiLinesSetting.LineSetting.Line3Setting = valueNode.Value;
				}
				valueNode = xmlDocument.SelectSingleNode("//Fax/MultiLinesSetting/LineSetting/Line4Setting/text()");
				if (valueNode != null)
				{
					fax.MultiLinesSetting.LineSetting.Line4Setting = valueNode.Value;
				}
				return true;
			}
			return false;
		}

		/// <summary>
		/// When the message has no NetworkFax element, TypeInfo on the caller's existing object is
		/// set to "None" and the method returns true. That object must already be non-null.
		/// Otherwise the object is replaced by the deserialized one.
		/// </summary>
		public static bool SetNetworkFax(string xmlMessage, string MessageNamespace, ref CNetworkFaxPermanentInf networkFax)
		{
			XmlDocument xmlDocument = new XmlDocument();
			xmlDocument.LoadXml(xmlMessage);
			XmlNamespaceManager nsmgr = new XmlNamespaceManager(xmlDocument.NameTable);
			nsmgr.AddNamespace("m", MessageNamespace);
			XmlNode xmlNode = xmlDocument.SelectSingleNode("//NetworkFax");
			if (xmlNode == null)
			{
				networkFax.NetworkFaxSetting.TypeInfo = "None";
				return true;
			}
			XmlSerializer xmlSerializer = new XmlSerializer(typeof(CNetworkFaxPermanentInf));
			object obj = xmlSerializer.Deserialize(new StringReader(xmlNode.OuterXml));
			if (obj != null)
			{
				networkFax = (CNetworkFaxPermanentInf)obj;
				return true;
			}
			return false;
		}
	}
}
