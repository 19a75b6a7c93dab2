/*
 * Parses XML reply strings from a device into plain values and into the library's data objects.
 * Each method loads the string into its own XmlDocument, finds elements by name anywhere in the
 * tree with unprefixed XPath, and either returns the text it finds or writes it into an object the
 * caller passes in. Only constants are held at class level, so calls share no state and can run in
 * any order. Failures usually end in an empty string, false, null or 0, but several methods parse
 * the XML before their try block, so malformed input throws to the caller there. The fault and
 * status methods look for a SOAP-namespaced Fault, then an unqualified Fault, then a
 * ResultInfo/Result block; the package status method hands each error entry to SetErrorInfo for
 * deserialization.
 */
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using System.Xml;
using System.Xml.Serialization;
using System.IO;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
	#region CMessageUtility

	/// <summary>
	/// Class name :　CMessageUtility<br></br>
	/// Class Overview : Message Utility classes<br></br>
	/// </summary>
	public partial class CMessageUtility
	{
        /// <summary>
        ///     Define the Error Code for Active Job Existed
        /// </summary>
		public const string GENERAL_DURING_JOB_EXIST = "GeneralDuringJobExist";

		#region Private Member

		/// <summary>
		/// SOAP 1.1 envelope namespace URI, bound to the prefix "env" so that //env:Fault matches a
		/// Fault element qualified with it.
		/// </summary>
		private const string NM_SOAP_ENV = "http://schemas.xmlsoap.org/soap/envelope/";


		#endregion

		#region Public Method

        /// <summary>
        /// Extract the Authentication key from the XML message
        /// </summary>
        /// <param name="xmlMessage">XML Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <returns>Authentication Key</returns>
		public static string ExtractAuthKey(string xmlMessage, string MessageNamespace)
		{
			// LoadXml runs before the try, so a null or malformed xmlMessage throws to the caller
			// instead of producing "".
			XmlDocument l_xDoc = new XmlDocument();
			XmlNode l_xNode;
			XmlNamespaceManager l_Ns;

			l_xDoc.LoadXml(xmlMessage);

			l_Ns = new XmlNamespaceManager(l_xDoc.NameTable);
			l_Ns.AddNamespace("m", MessageNamespace);

			try
			{
				// The query is not given the namespace manager, so it matches only an AuthKey in
				// no namespace, at any depth; when there are several, the first in document order
				// is used.
				l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//AuthKey/text()");
			}
			catch (Exception)
			{
				l_xNode = null;
			}

			// "" covers both a missing AuthKey and an empty one: <AuthKey/> has no text node, so
			// the query returns null.
			if (l_xNode == null)
			{
				return "";
			}
			else
			{
				return l_xNode.Value;
			}
		}

        /// <summary>
        /// Extract the LockKey  from the XML message
        /// </summary>
        /// <param name="xmlMessage">XML Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <returns>Lock Key</returns>
		public static string ExtractLockKey(string xmlMessage, string MessageNamespace)
		{
			XmlDocument l_xDoc = new XmlDocument();
			XmlNode l_xNode;
			XmlNamespaceManager l_Ns;

			// Same shape as ExtractAuthKey: malformed XML throws here, outside the try.
			l_xDoc.LoadXml(xmlMessage);

			l_Ns = new XmlNamespaceManager(l_xDoc.NameTable);
			l_Ns.AddNamespace("m", MessageNamespace);

			try
			{
				l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//LockKey/text()");
			}
			catch (Exception)
			{
				l_xNode = null;
			}

			// A missing or empty LockKey gives "", which the caller cannot tell apart from a key
			// that was sent as empty text.
			if (l_xNode == null)
			{
				return "";
			}
			else
			{
				return l_xNode.Value;
			}
		}

        /// <summary>
        /// To check if the message is the acknowledge message
        /// </summary>
        /// <param name="xmlMessage">XML Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <returns>True if the message is the acknowledge message</returns>
		public static bool IsAck(string xmlMessage, string MessageNamespace)
		{
			// Returns false when the reply carries a Fault; otherwise the reply counts as an
			// acknowledgement unless ResultInfo/Result holds something other than Success.
			XmlDocument l_xDoc = new XmlDocument();
			XmlNode l_xNode = null;

			// Runs before the try, so malformed XML throws to the caller instead of returning
			// false.
			l_xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager l_Ns = new XmlNamespaceManager(l_xDoc.NameTable);
			l_Ns.AddNamespace("env", NM_SOAP_ENV);

			try
			{
				// The SOAP-qualified Fault is tried first, then a Fault element in no namespace.
				l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//env:Fault", l_Ns);

				if (l_xNode == null)
				{
					l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//Fault");
				}

				// Only reached when neither Fault form exists; the decision then rests on the
				// first ResultInfo/Result element in the document.
				if (l_xNode == null)
				{
					string strResultInfo = string.Empty;
					XmlNamespaceManager l_ns = new XmlNamespaceManager(l_xDoc.NameTable);
					l_ns.AddNamespace("m", MessageNamespace);
					l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//ResultInfo/Result");
					if (l_xNode == null)
					{
						//result no has no meaning,suppose it is success.
						return true;
					}
					else
					{
						// When Result exists but is empty, the text query returns null and reading
						// Value throws; the catch below then makes the method return false.
						strResultInfo = l_xDoc.SelectSingleNode("//ResultInfo/Result/text()").Value;
						if (strResultInfo != null)
						{
							// Both sides are upper-cased, so the match ignores case: "success" or
							// "SUCCESS" gives true, while "Failed" gives false.
							if (!(strResultInfo.ToUpper().Equals("Success".ToUpper())))
							{
								return false;
							}
						}
						return true;
					}
				}
				else
				{
					return false;
				}
			}
			catch (Exception)
			{
				l_xNode = null;
			}

			// Reached only after an exception, so every failure while querying reads as "not
			// acknowledged".
			return false;

		}

        /// <summary>
        /// Extract the Authentication Number from the XML message
        /// </summary>
        /// <param name="xmlMessage">XML Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <returns>Authentication Number</returns>
		public static string GetAuthNo(string xmlMessage, string MessageNamespace)
		{
			// Same extraction pattern as ExtractAuthKey, applied to the first AuthNo element in no
			// namespace.
			XmlDocument l_xDoc = new XmlDocument();
			XmlNode l_xNode;
			XmlNamespaceManager l_Ns;

			l_xDoc.LoadXml(xmlMessage);

			l_Ns = new XmlNamespaceManager(l_xDoc.NameTable);
			l_Ns.AddNamespace("m", MessageNamespace);

			try
			{
				l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//AuthNo/text()");
			}
			catch (Exception)
			{
				l_xNode = null;
			}

			// A missing or empty AuthNo gives "".
			if (l_xNode == null)
			{
				return "";
			}
			else
			{
				return l_xNode.Value;
			}

		}

        /// <summary>
        /// Extract the Abbreviation Number from the XML message
        /// </summary>
        /// <param name="xmlMessage">XML Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <returns>Abbreviation Number</returns>
		public static string GetAbbrNo(string xmlMessage, string MessageNamespace)
		{
			// Same extraction pattern, applied to the first AbbrNo element in no namespace.
			XmlDocument l_xDoc = new XmlDocument();
			XmlNode l_xNode;
			XmlNamespaceManager l_Ns;

			l_xDoc.LoadXml(xmlMessage);

			l_Ns = new XmlNamespaceManager(l_xDoc.NameTable);
			l_Ns.AddNamespace("m", MessageNamespace);

			try
			{
				l_xNode = (XmlNode)l_xDoc.SelectSingleNode("//AbbrNo/text()");
			}
			catch (Exception)
			{
				l_xNode = null;
			}

			// A missing or empty AbbrNo gives "".
			if (l_xNode == null)
			{
				return "";
			}
			else
			{
				return l_xNode.Value;
			}

		}

        /// <summary>
        /// Extract the fault information from the XML message
        /// </summary>
        /// <param name="xmlMessage">XML Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <returns>The fault data which Extract from the XML message</returns>
		public static CFault GetFault(string xmlMessage, string MessageNamespace)
		{
			// Builds a CFault from either a SOAP Fault or a ResultInfo block; returns null when
			// neither is present and when any step throws, including the LoadXml below, which sits
			// inside the try here.
			CFault Fault = new CFault();
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;
			XmlNamespaceManager xNSManager = null;

			try
			{
				xDoc.LoadXml(xmlMessage);

				xNSManager = new XmlNamespaceManager(xDoc.NameTable);
				xNSManager.AddNamespace("env", NM_SOAP_ENV);
				xNSManager.AddNamespace("m", MessageNamespace);

				// The qualified form is tried first; the unqualified //Fault is the fallback.
				xNode = (XmlNode)xDoc.SelectSingleNode("//env:Fault", xNSManager);

				if (xNode == null)
				{
					xNode = (XmlNode)xDoc.SelectSingleNode("//Fault");
				}

				if (xNode == null)
				{
					string strResultInfo = string.Empty;
					// No Fault of either kind: a ResultInfo/Result element is then treated as the
					// fault source; without one the method returns null.
					xNode = (XmlNode)xDoc.SelectSingleNode("//ResultInfo/Result");
					if (xNode!=null)
					{
						// An empty Result makes this query null and Value throws, so the method
						// returns null. The same Result text fills both faultcode and ResultInfo.
						strResultInfo = xDoc.SelectSingleNode("//ResultInfo/Result/text()").Value;
						if(strResultInfo == null)
						{
							strResultInfo = string.Empty;
						}
						Fault.faultcode = strResultInfo;
						Fault.detail.Result.ResultInfo = strResultInfo;

						xNode = (XmlNode)xDoc.SelectSingleNode("//ResultInfo/FileErrorCode");
						if (xNode != null)
						{
							// One FileErrorCode value fills three fields: faultstring,
							// ErrorDetails and ErrorDescription.
							strResultInfo = xDoc.SelectSingleNode("//ResultInfo/FileErrorCode/text()").Value;
							if (strResultInfo == null)
							{
								strResultInfo = string.Empty;
							}
							Fault.faultstring = strResultInfo;
							Fault.detail.Result.ErrorDetails = strResultInfo;
							Fault.detail.Result.ErrorDescription = strResultInfo;
						}

						XmlNodeList SetErrorInfoList = null;
						SetErrorInfoList = xDoc.SelectNodes("//ResultInfo/SetErrorList/SetErrorInfo");
						if(SetErrorInfoList !=null)
						{
							// ErrorList is cleared before it is refilled, so any entries already
							// in the fresh CFault are replaced, not appended to.
							Fault.ErrorList.Clear();
							CSetErrorInfo l_SetErrorInfo = null;
							XmlDocument l_dom = null;
							foreach (XmlNode node in SetErrorInfoList)
							{
								// Each SetErrorInfo is reloaded as its own document so that //ID
								// and //SetErrorCode find that entry's children; against xDoc they
								// would always find the first entry's.
								l_dom = new XmlDocument();
								l_dom.LoadXml(node.OuterXml);
								l_SetErrorInfo = new CSetErrorInfo();
								// An entry without ID or SetErrorCode text throws here, and the
								// whole method then returns null, not a partly filled fault.
								l_SetErrorInfo.ID = l_dom.SelectSingleNode("//ID/text()").Value;
								l_SetErrorInfo.SetErrorCode = l_dom.SelectSingleNode("//SetErrorCode/text()").Value;
								Fault.ErrorList.Add(l_SetErrorInfo.Copy());
							}
						}

						// RequestItem is optional; when absent, FaultRequest keeps whatever CFault
						// set it to.
						xNode = (XmlNode)xDoc.SelectSingleNode("//RequestItem");
						if(xNode !=null)
						{
							strResultInfo = xDoc.SelectSingleNode("//RequestItem/text()").Value;
							if (strResultInfo == null)
							{
								strResultInfo = string.Empty;
							}
							Fault.detail.Result.FaultRequest = strResultInfo;
						}
						return Fault;
					}
					else
					{
						return null;
					}
				}
				else
				{

					// SOAP fault branch: faultcode, faultstring, ResultInfo, FaultRequest and
					// ErrorDetails are required, and if any is missing the catch returns null.
					// Result must be in MessageNamespace, while its children and
					// faultcode/faultstring must be in no namespace.
					Fault.faultcode = xDoc.SelectSingleNode("//env:Fault/faultcode/text()",xNSManager).Value;
					Fault.faultstring = xDoc.SelectSingleNode("//env:Fault/faultstring/text()",xNSManager).Value;
					Fault.detail.Result.ResultInfo = xDoc.SelectSingleNode("//env:Fault/detail/m:Result/ResultInfo/text()",xNSManager).Value;
					Fault.detail.Result.FaultRequest = xDoc.SelectSingleNode("//env:Fault/detail/m:Result/FaultRequest/text()",xNSManager).Value;
					Fault.detail.Result.ErrorDetails = xDoc.SelectSingleNode("//env:Fault/detail/m:Result/ErrorDetails/text()",xNSManager).Value;
					// ErrorDescription is the one optional field in this branch.
					if (xDoc.SelectSingleNode("//env:Fault/detail/m:Result/ErrorDescription/text()", xNSManager) != null)
					{
						Fault.detail.Result.ErrorDescription = xDoc.SelectSingleNode("//env:Fault/detail/m:Result/ErrorDescription/text()",xNSManager).Value;
					}
					return Fault;
				}

			}
			catch (Exception)
			{
				xNode = null;
			}

			return null;
		}

        /// <summary>
        /// Set the status to indicate the abbreviations failed during setting in package mode.
        /// </summary>
        /// <param name="xmlMessage">Xml Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <param name="abbrList">Abbreviation list which need to set the status</param>
        /// <returns>True if every error item was an active job error</returns>
		public static bool SetWriteFailedStatusForAbbrForPackage(string xmlMessage, string MessageNamespace, ref CAbbrCollection abbrList)
		{
			// Marks abbreviations whose writes failed because a job was running, and returns true
			// only when each SetErrorInfo entry in the reply was counted against the list.
			CFault fault = new CFault();
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;
			XmlNamespaceManager xNSManager = null;
			// Counts abbreviation matches, not error entries: an ID that matches two list entries
			// adds 2.
			int errorItemCount = 0;

            
            XmlNodeList ErrorNodeList = null;
            CSetErrorInfo ErrorInfo = null;

			try
			{

				xDoc.LoadXml(xmlMessage);
				xNSManager = new XmlNamespaceManager(xDoc.NameTable);
				xNSManager.AddNamespace("env", NM_SOAP_ENV);
				xNSManager.AddNamespace("m", MessageNamespace);
				xNode = (XmlNode)xDoc.SelectSingleNode("//env:Fault", xNSManager);

				if (xNode == null)
				{
					xNode = (XmlNode)xDoc.SelectSingleNode("//Fault");
				}

				// No Fault at all means nothing failed in that way; the list is left untouched.
				if (xNode == null)
				{

					return false;
				}

				int index1 = 0;
                // Every SetErrorInfo entry anywhere in the reply is collected, whatever its parent.
                ErrorNodeList = xDoc.SelectNodes("//SetErrorInfo");
                foreach (XmlNode node in ErrorNodeList)
                {
                    ErrorInfo = new CSetErrorInfo();
                    // The entry's own XML is deserialized; a malformed entry throws, the catch
                    // returns false, and abbreviations flagged by earlier entries stay flagged.
                    SetErrorInfo(node.OuterXml, MessageNamespace, ref ErrorInfo);
                    // Only the exact, case-sensitive code GeneralDuringJobExist counts; other
                    // codes add nothing, which makes the final comparison fail.
                    if (CMessageUtility.GENERAL_DURING_JOB_EXIST.Equals(ErrorInfo.SetErrorCode))
                    {
                        int l_Length = abbrList.Count;
                        for (index1 = 1; index1 <= l_Length; index1++)
                        {
                            // Both sides are strings compared exactly, so "05" and "5" do not
                            // match here, unlike GetFailedAbbrForAll, which compares parsed
                            // integers.
                            if (abbrList[index1 - 1].AbbrNo == ErrorInfo.ID)
                            {
                                abbrList[index1 - 1].IsWriteFailDuringJobExecution = true;
                                errorItemCount++;
                            }
                        }
                    }
                }
                // A Fault with no SetErrorInfo entries gives 0 == 0 and returns true.
                if (ErrorNodeList.Count == errorItemCount)
                {
                    return true;
                }
                else
                {
                    return false;
                }
			}
			catch (Exception)
			{
				xNode = null;
				return false;
			}
		}

        /// <summary>
        /// Set the status to indicate the job is failed during setting in single patch mode.
        /// </summary>
        /// <param name="xmlMessage">Xml Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <param name="abbrList">Abbreviation list which need to set the status</param>
        /// <param name="abbr">the failed Abbreviation</param>
        /// <returns>True: success flag; False: false flag </returns>
        public static bool SetWriteFailedStatusForAbbr(string xmlMessage, string MessageNamespace, ref CAbbrCollection abbrList, CAbbr abbr)
        {
            // Single-abbreviation version: reads ErrorDetails from the SOAP fault and, if it is
            // the job-exists code, flags the list entry with the same AbbrNo as abbr.
            CFault Fault = new CFault();
            XmlDocument xDoc = new XmlDocument();
            XmlNode xNode = null;
            XmlNamespaceManager xNSManager = null;
            int index1 = 0;

            try
            {
                xDoc.LoadXml(xmlMessage);
                xNSManager = new XmlNamespaceManager(xDoc.NameTable);
                xNSManager.AddNamespace("env", NM_SOAP_ENV);
                xNSManager.AddNamespace("m", MessageNamespace);
                xNode = (XmlNode)xDoc.SelectSingleNode("//env:Fault", xNSManager);

                if (xNode == null)
                {
                    xNode = (XmlNode)xDoc.SelectSingleNode("//Fault");
                }

                // Without a Fault there is nothing to flag, so the method returns false.
                if (xNode == null)
                {
                    return false;
                }

                // Requires env:Fault/detail/m:Result/ErrorDetails text; if it is missing, Value
                // throws and the catch returns false.
                Fault.detail.Result.ErrorDetails = xDoc.SelectSingleNode("//env:Fault/detail/m:Result/ErrorDetails/text()", xNSManager).Value;

                if (CMessageUtility.GENERAL_DURING_JOB_EXIST.Equals(Fault.detail.Result.ErrorDetails))
                {
                    int l_Length = abbrList.Count;
                    for (index1 = 1; index1 <= l_Length; index1++)
                    {
                        // Only the first entry with the same AbbrNo is flagged, because the method
                        // returns at once. A null abbr throws here and ends in false.
                        if (abbrList[index1 - 1].AbbrNo == abbr.AbbrNo)
                        {
                            abbrList[index1 - 1].IsWriteFailDuringJobExecution = true;
                            return true;
                        }
                    }
                }
                // Reached when the error is some other code or when no list entry has that AbbrNo.
                return false;
            }
            catch (Exception)
            {
                xNode = null;
                return false;
            }
        }

        /// <summary>
        /// Replaces ErrorInfo with a CSetErrorInfo deserialized from the whole fragment. Nothing
        /// here catches errors: malformed XML, or a root other than a SetErrorInfo element,
        /// throws to the caller.
        /// </summary>
        public static bool SetErrorInfo(string xmlMessage, string MessageNamespace, ref CSetErrorInfo ErrorInfo)
        {
            XmlDocument dom = new XmlDocument();
            // Whitespace nodes are kept, so the serializer reads element text exactly as it
            // appears in the fragment.
            dom.PreserveWhitespace = true;
            dom.LoadXml(xmlMessage);

            object obj;
            // The serializer reads from the document element, so the fragment's root must be the
            // SetErrorInfo element itself.
            XmlNodeReader xnr = new XmlNodeReader(dom.DocumentElement);
            XmlSerializer xs;
            // The root name is fixed to SetErrorInfo with no namespace, whatever root attribute
            // CSetErrorInfo itself declares.
            xs = new XmlSerializer(typeof(CSetErrorInfo), new XmlRootAttribute("SetErrorInfo"));
            obj = xs.Deserialize(xnr);

            if (obj != null)
            {
                // The caller's reference is replaced by the new object; the instance that was
                // passed in is not filled.
                ErrorInfo = (CSetErrorInfo)obj;

                return true;
            }

            return false;
        }

		/// <summary>
		/// Mark the abbreviations listed as failed in the XML message
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="m_device">Device whose abbreviations are marked</param>
		/// <returns>null</returns>
		public static CFault GetFailedAbbrForAll(string xmlMessage, string MessageNamespace, ref CDevice m_device)
		{
			// Always returns null; its only effect is flagging entries in m_device's abbreviation
			// collection that are listed under AbbrNgList.
			CFault Fault = new CFault();
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;
			XmlNamespaceManager xNSManager = null;
			int todeviceIndex = 0;
            int scanAbbrIndex = 0;
			XmlNodeList nodes;

			try
			{
				// LoadXml is inside the try, so malformed XML just leaves the device unchanged.
				xDoc.LoadXml(xmlMessage);
				xNSManager = new XmlNamespaceManager(xDoc.NameTable);
				xNSManager.AddNamespace("m", MessageNamespace);
				// Only the first AbbrNgList in the document is used, and only its direct Abbr
				// children are read.
				xNode = (XmlNode)xDoc.SelectSingleNode("//AbbrNgList");

				if (xNode == null)
				{
					return null;
				}

				todeviceIndex = 0;
                scanAbbrIndex = 0;
				nodes = xNode.SelectNodes("Abbr");
				if (nodes != null)
				{
					foreach (XmlNode node in nodes)
					{
						// AbbrNo is parsed as an integer, so "007" in the reply matches "7" on the
						// device. Non-numeric or missing text throws, the catch stops the scan,
						// and flags set before that point stay set.
						todeviceIndex = Int32.Parse(node.SelectSingleNode("AbbrNo/text()").Value);
						int l_Length = m_device.DeviceData.Address.AbbrCollection.Count;
						// There is no break, so every device entry with the same number is
						// flagged, not just the first.
						for (int i = 0; i <= l_Length - 1; i++)
						{
							// Each device AbbrNo is parsed again for every reply entry; one
							// non-numeric AbbrNo on the device ends the whole scan.
							scanAbbrIndex = Int32.Parse(m_device.DeviceData.Address.AbbrCollection[i].AbbrNo);
							if (todeviceIndex == scanAbbrIndex)
							{
								m_device.DeviceData.Address.AbbrCollection[i].IsWriteFailDuringJobExecution = true;
							}
						}
					}
				}

			}
			catch (Exception)
			{
				xNode = null;
			}

			return null;
		}

        /// <summary>
        /// check failed abbr for active job
        /// </summary>
        /// <param name="xmlMessage">Xml Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <param name="sTargetAbbrNo">target abbr no</param>
        /// <returns>true or false</returns>
		public static bool CheckFailedAbbrForActiveJob(string xmlMessage, string MessageNamespace, string sTargetAbbrNo)
		{
			// Returns true when any Abbr under the first AbbrNgList has an AbbrNo numerically
			// equal to sTargetAbbrNo; "03" and "3" are treated as equal.
			CFault Fault = new CFault();
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;
			XmlNamespaceManager xNSManager = null;
            int targetAbbrNo = 0;
            int abbrNo = 0;
			XmlNodeList nodes;

			try
			{
				xDoc.LoadXml(xmlMessage);
				xNSManager = new XmlNamespaceManager(xDoc.NameTable);
				xNSManager.AddNamespace("m", MessageNamespace);
				xNode = (XmlNode)xDoc.SelectSingleNode("//AbbrNgList");

				if (xNode == null)
				{
					// No AbbrNgList means no abbreviation failed, so the method returns false.
					return false;
				}

                abbrNo = 0;
                nodes = xNode.SelectNodes("Abbr");
				if (nodes != null)
				{
					foreach (XmlNode node in nodes)
					{
						// An unparsable AbbrNo throws and the method returns false, even when a
						// later entry would have matched.
						abbrNo = Int32.Parse(node.SelectSingleNode("AbbrNo/text()").Value);
                        // The target is parsed inside the loop, so an invalid sTargetAbbrNo only
                        // throws, and gives false, when the list has at least one Abbr.
                        targetAbbrNo = Int32.Parse(sTargetAbbrNo);
                        if (targetAbbrNo == abbrNo)
                        {
                            return true;
                        }
                        else
                        {
                            continue;
                        }
					}
				}
			}
			catch (Exception)
			{
				xNode = null;
			}

            return false;
		}

		/// <summary>
		/// SetSupportFunction
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="supportFunction">Support function data to set</param>
		/// <returns>True if the support function data was found</returns>
		public static bool SetSupportFunction(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.DetailInfo.CSupportFunction supportFunction)
		{
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;

			// Runs before the try, so malformed XML throws to the caller.
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

			try
			{
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction");
				if (xNode == null)
				{
					return false;
				}
				// Copy, Print, Scan, Fax and Fax2 are required. A missing one throws, the catch
				// returns false, and the fields already assigned keep their new values.
				supportFunction.CopyInfo = xDoc.SelectSingleNode("//SupportFunction/Copy/text()").Value;
				supportFunction.Print = xDoc.SelectSingleNode("//SupportFunction/Print/text()").Value;
				supportFunction.Scan = xDoc.SelectSingleNode("//SupportFunction/Scan/text()").Value;
				supportFunction.Fax = xDoc.SelectSingleNode("//SupportFunction/Fax/text()").Value;
				supportFunction.Fax2 = xDoc.SelectSingleNode("//SupportFunction/Fax2/text()").Value;
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/SipAdapter/text()");
				if (xNode == null)
				{
					// bool.FalseString is "False", so an absent SipAdapter reads the same as one
					// reported as False. Ifax and IpAddressFax follow the same rule.
					supportFunction.SipAdapter = bool.FalseString;
				}
				else
				{
					supportFunction.SipAdapter = xDoc.SelectSingleNode("//SupportFunction/SipAdapter/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/Ifax/text()");
				if (xNode == null)
				{
					supportFunction.Ifax = bool.FalseString;
				}
				else
				{
					supportFunction.Ifax = xDoc.SelectSingleNode("//SupportFunction/Ifax/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/IpAddressFax/text()");
				if (xNode == null)
				{
					supportFunction.IpAddressFax = bool.FalseString;
				}
				else
				{
					supportFunction.IpAddressFax = xDoc.SelectSingleNode("//SupportFunction/IpAddressFax/text()").Value;
				}

				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/Fax3/text()");
				if (xNode == null)
				{
					// For Fax3 and later, absence clears the IsSupport flag instead of writing a
					// string; when the element is present, only the string property is set here
					// and the flag is left as the object has it.
					supportFunction.IsSupportFax3rd = false;
				}
				else
				{
					supportFunction.Fax3 = xDoc.SelectSingleNode("//SupportFunction/Fax3/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/Fax4/text()");
				if (xNode == null)
				{
					supportFunction.IsSupportFax4th = false;
				}
				else
				{
					supportFunction.Fax4 = xDoc.SelectSingleNode("//SupportFunction/Fax4/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/AllowIPFilterSetting/text()");
				if (xNode == null)
				{
					supportFunction.IsAllowIPFilterSetting = false;
				}
				else
				{
					supportFunction.AllowIPFilterSetting = xDoc.SelectSingleNode("//SupportFunction/AllowIPFilterSetting/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//SupportFunction/MultiLanSupport/text()");
				if (xNode == null)
				{
					supportFunction.IsMultiLanSupport = false;
				}
				else
				{
					supportFunction.MultiLanSupport = xDoc.SelectSingleNode("//SupportFunction/MultiLanSupport/text()").Value;
				}

				// True once SupportFunction exists and all required fields were read; optional
				// fields that were absent do not affect the result.
				return true;
			}
			catch (Exception)
			{
				xNode = null;
			}

			return false;
		}

		/// <summary>
		/// SetOption
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="LoadingOption">Loading option data to set</param>
		/// <returns>True if the option data was found</returns>
		public static bool SetOption(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.DetailInfo.CLoadingOption LoadingOption)
		{
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;

			// Runs before the try, so malformed XML throws to the caller.
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

			try
			{
				xNode = (XmlNode)xDoc.SelectSingleNode("//Option");
				if (xNode == null)
				{
					return false;
				}
				// Hdd/Installed is required. It is matched anywhere in the document, not only
				// under Option, and if it is missing the catch returns false.
				LoadingOption.Hdd.Installed = xDoc.SelectSingleNode("//Hdd/Installed/text()").Value;
				xNode = (XmlNode)xDoc.SelectSingleNode("//BiometricAuthenticationDevice/text()");
				if (xNode != null)
				{
					LoadingOption.BiometricAuthenticationDevice = xDoc.SelectSingleNode("//BiometricAuthenticationDevice/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//CardAuthenticationDevice/text()");
				if (xNode != null)
				{
					LoadingOption.CardAuthenticationDevice = xDoc.SelectSingleNode("//CardAuthenticationDevice/text()").Value;
				}
				// Each card type below is optional; an absent one leaves its property as it was.
				// Without EnableCardType, no card type field is touched.
				xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType");
				if (xNode != null)
				{
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/Felica/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.Felica = xDoc.SelectSingleNode("//EnableCardType/Felica/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/Mifare/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.Mifare = xDoc.SelectSingleNode("//EnableCardType/Mifare/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/Hid/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.Hid = xDoc.SelectSingleNode("//EnableCardType/Hid/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/MifarePid/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.MifarePid = xDoc.SelectSingleNode("//EnableCardType/MifarePid/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/MifarePid/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.MifarePid = xDoc.SelectSingleNode("//EnableCardType/MifarePid/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/LegicPid/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.LegicPid = xDoc.SelectSingleNode("//EnableCardType/LegicPid/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/Ssfc/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.Ssfc = xDoc.SelectSingleNode("//EnableCardType/Ssfc/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/FcfGeneral/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.FcfGeneral = xDoc.SelectSingleNode("//EnableCardType/FcfGeneral/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/FcfCampus/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.FcfCampus = xDoc.SelectSingleNode("//EnableCardType/FcfCampus/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/HidIClass/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.HidIClass = xDoc.SelectSingleNode("//EnableCardType/HidIClass/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/FelicaPrivate/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.FelicaPrivate = xDoc.SelectSingleNode("//EnableCardType/FelicaPrivate/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/Multiple/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.Multiple = xDoc.SelectSingleNode("//EnableCardType/Multiple/text()").Value;
					}
					xNode = (XmlNode)xDoc.SelectSingleNode("//EnableCardType/Android/text()");
					if (xNode != null)
					{
						LoadingOption.EnableCardType.Android = xDoc.SelectSingleNode("//EnableCardType/Android/text()").Value;
					}
				}
				// True as soon as Option and Hdd/Installed were found, however many optional
				// fields were present.
				return true;
			}
			catch (Exception)
			{
				xNode = null;
			}

			return false;
		}

        /// <summary>
        /// SetSupportMessage
        /// </summary>
        /// <param name="xmlMessage">Xml Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <param name="messageList">List which receives the supported API names</param>
        /// <returns>True if the API list was found</returns>
        public static bool SetSupportMessage(string xmlMessage, string MessageNamespace, StringCollection messageList)
        {
            XmlDocument xDoc = new XmlDocument();
            // Runs before the try, so malformed XML throws to the caller.
            xDoc.LoadXml(xmlMessage);

            XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
            xNSManager.AddNamespace("m", MessageNamespace);

            try
            {
                // An ApiList with no Api children still returns true and adds nothing.
                if (xDoc.SelectSingleNode("//ApiList") == null)
                {
                    return false;
                }

                // Names are appended without clearing messageList, so repeated calls build up
                // duplicates.
                foreach (XmlNode xNode in xDoc.SelectNodes("//ApiList/Api"))
                {
                    // InnerXml keeps markup, so a name containing & arrives as "&amp;".
                    messageList.Add(xNode.InnerXml);
                }

                return true;
            }
            catch (Exception)
            {
            }

            return false;
        }

		/// <summary>
		/// GetLosStatus
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <returns>Audit log status</returns>
		public static string GetLosStatus(string xmlMessage, string MessageNamespace)
		{
			XmlDocument xDoc = new XmlDocument();
			// Runs before the try, so malformed XML throws to the caller instead of producing "".
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

			try
			{

				// A missing or empty AuditLog makes the query null, and Value throws into the
				// catch, which returns "".
				return xDoc.SelectSingleNode("//AuditLog/text()").Value;
			}
			catch (Exception)
			{
				return "";
			}
		}

		/// <summary>
		/// SetMarketArea
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="DeviceGeneralInfo">Device general information to set</param>
		/// <returns>True if the market area was found</returns>
		public static bool SetMarketArea(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo DeviceGeneralInfo)
		{
			XmlDocument xDoc = new XmlDocument();
			// Runs before the try, so malformed XML throws to the caller.
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

			try
			{
				if( xDoc.SelectSingleNode("//MarketArea")  == null )
				{
					return false;
				}
				
				// A MarketArea element with no text throws here and the method returns false,
				// leaving MarketArea unchanged.
				DeviceGeneralInfo.MarketArea =  xDoc.SelectSingleNode("//MarketArea/text()").Value ;
                return true;
			}
			catch (Exception)
			{
			}
			return false;
		}

        /// <summary>
        /// Fills ProductName, Oem and ExternalIfMode in that order and returns false at the first
        /// one missing, keeping the ones already set; for example, a reply with ProductName and Oem
        /// but no ExternalIfMode sets two fields and returns false. Malformed XML throws from
        /// LoadXml before the try.
        /// </summary>
        public static bool SetProductName(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo DeviceGeneralInfo)
        {
            XmlDocument xDoc = new XmlDocument();
            xDoc.LoadXml(xmlMessage);

            XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
            xNSManager.AddNamespace("m", MessageNamespace);

            try
            {
                if (xDoc.SelectSingleNode("//ProductName") == null)
                {
                    return false;
                }

                DeviceGeneralInfo.ProductName = xDoc.SelectSingleNode("//ProductName/text()").Value;
                if (xDoc.SelectSingleNode("//Oem") == null)
                {
                    return false;
                }
                DeviceGeneralInfo.Oem = xDoc.SelectSingleNode("//Oem/text()").Value;

                if (xDoc.SelectSingleNode("//ExternalIfMode") == null)
                {
                    return false;
                }

                DeviceGeneralInfo.ExternalIfMode = xDoc.SelectSingleNode("//ExternalIfMode/text()").Value;
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// SetSensorColorSpace
        /// </summary>
        /// <param name="xmlMessage">Xml Message</param>
        /// <param name="MessageNamespace">Message Namespace</param>
        /// <param name="DeviceDetailInfo">Device detail information to set</param>
        /// <returns>True if the color space was found</returns>
        public static bool SetSensorColorSpace(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.CDeviceDetailInfo DeviceDetailInfo)
        {
            // Malformed XML throws from LoadXml to the caller; a missing or empty ColorSpace
            // returns false and leaves Sensor.ColorSpace unchanged.
            XmlDocument xDoc = new XmlDocument();
            xDoc.LoadXml(xmlMessage);

            XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
            xNSManager.AddNamespace("m", MessageNamespace);

            try
            {
                    if( xDoc.SelectSingleNode("//ColorSpace")  == null )
                    {
                        return false;
                    }
                    
                    DeviceDetailInfo.Sensor.ColorSpace =  xDoc.SelectSingleNode("//ColorSpace/text()").Value ;
                    return true;

            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// The WebDavSetting check only gates the read: the value comes from the first Enable
        /// element in document order, wherever it sits. A missing or empty Enable returns false.
        /// </summary>
        public static bool SetWebDavSettingEnable(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting DeviceNetworkSetting)
        {
            XmlDocument xDoc = new XmlDocument();
            xDoc.LoadXml(xmlMessage);

            XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
            xNSManager.AddNamespace("m", MessageNamespace);

            try
            {
                if (xDoc.SelectSingleNode("//WebDavSetting") == null)
                {
                    return false;
                }

                DeviceNetworkSetting.WebDav.Enable = xDoc.SelectSingleNode("//Enable/text()").Value;
                return true;

            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Has no try, so malformed XML, a missing Ntp element (a null node at OuterXml) or a
        /// fragment the serializer rejects throws to the caller. On success, the caller's reference
        /// is replaced by a newly deserialized CNtp.
        /// </summary>
        public static bool SetNtpSetting(string xmlMessage, string MessageNamespace, ref DataObjectV30B.Device.AdminSetting.Network.CNtp NtpSetting)
        {
            XmlDocument dom = new System.Xml.XmlDocument();
            dom.LoadXml(xmlMessage);

            XmlNamespaceManager nsmgr = new System.Xml.XmlNamespaceManager(dom.NameTable);
            nsmgr.AddNamespace("m", MessageNamespace);

            XmlNode node = dom.SelectSingleNode("//Ntp");

            XmlSerializer serializer;
            serializer = new XmlSerializer(typeof(DataObjectV30B.Device.AdminSetting.Network.CNtp));
            // The Ntp fragment is re-read as text, so its root must be the element name that
            // XmlSerializer maps to CNtp.
            object obj = serializer.Deserialize(new StringReader(node.OuterXml));

            if (obj != null)
            {
                NtpSetting = (DataObjectV30B.Device.AdminSetting.Network.CNtp)obj;
                return true;
            }

            return false;
        }

        /// <summary>
        /// Returns true and sets MaxEntry only when the reply contains an AppResGetAuthCapability
        /// element in MessageNamespace; malformed XML throws from LoadXml.
        /// </summary>
        public static bool SetAuthCapability(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.UserAuth.CAuthCapability AuthCapability)
        {
            XmlDocument xDoc = new XmlDocument();
            xDoc.LoadXml(xmlMessage);

            XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
            xNSManager.AddNamespace("m", MessageNamespace);

            try
            {
                // This is the only lookup in the method that uses the namespace manager; MaxEntry
                // below must be in no namespace.
                if (xDoc.SelectSingleNode("//m:AppResGetAuthCapability", xNSManager) == null)
				{
					return false;
				}

                // A missing or empty MaxEntry throws and the method returns false.
                AuthCapability.MaxEntry = xDoc.SelectSingleNode("//MaxEntry/text()").Value;
                return true;
			}
			catch (Exception)
			{
			}

			return false;
		}

		/// <summary>
		/// SetSecuritySetting
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="Security">Security setting to set</param>
		/// <returns>True if the security data was found</returns>
        public static bool SetSecuritySetting(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.Permanent.CSecurity Security)
		{
			XmlDocument xDoc = new XmlDocument();
			XmlNode xNode = null;

			// Runs before the try, so malformed XML throws to the caller.
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

			try
			{
				xNode = (XmlNode)xDoc.SelectSingleNode("//Security");
				if (xNode == null)
				{
					return false;
				}
				// SecurityLevel, HddOverwriteErase, AdminSettingLevel and PasswordAgreement are
				// required. If one is missing, the catch returns false, and the fields assigned
				// before it keep their new values.
				Security.SecurityLevel = xDoc.SelectSingleNode("//Security/SecurityLevel/text()").Value;
				Security.HddOverwriteErase = xDoc.SelectSingleNode("//Security/HddOverwriteErase/text()").Value;
				Security.AdminSettingLevel = xDoc.SelectSingleNode("//Security/AdminSettingLevel/text()").Value;
				Security.PasswordAgreement = xDoc.SelectSingleNode("//Security/PasswordAgreement/text()").Value;
				xNode = (XmlNode)xDoc.SelectSingleNode("//Security/HddEncipher/text()");
				if (xNode != null)
				{
					Security.HddEncipher = xDoc.SelectSingleNode("//Security/HddEncipher/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//Security/MinPasswordLength/text()");
				if (xNode == null)
				{
					// When the reply has no MinPasswordLength, the string "8" is stored.
					Security.MinPasswordLength = "8";
				}
				else
				{
					Security.MinPasswordLength = xDoc.SelectSingleNode("//Security/MinPasswordLength/text()").Value;
				}
				// InspectLog Enable and OverWrite, and PkiMode below, are optional; when absent,
				// their properties keep their current values.
				xNode = (XmlNode)xDoc.SelectSingleNode("//Security/InspectLog/Enable/text()");
				if (xNode != null)
				{
					Security.InspectLog.Enable = xDoc.SelectSingleNode("//Security/InspectLog/Enable/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//Security/InspectLog/OverWrite/text()");
				if (xNode != null)
				{
					Security.InspectLog.OverWrite = xDoc.SelectSingleNode("//Security/InspectLog/OverWrite/text()").Value;
				}
				xNode = (XmlNode)xDoc.SelectSingleNode("//Security/PkiMode/text()");
				if (xNode != null)
				{
					Security.PkiMode = xDoc.SelectSingleNode("//Security/PkiMode/text()").Value;
				}


				return true;
			}
			catch (Exception)
			{
				xNode = null;
			}

			return false;
		}

		/// <summary>
		/// SetSystemSetting
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="Security">System permanent setting to set</param>
		/// <returns>True if the system data was found</returns>
		public static bool SetSystemSetting(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.Permanent.CSystemPermanentSetting Security)
		{
			XmlDocument xDoc = new XmlDocument();

			// Runs before the try, so malformed XML throws to the caller.
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

			try
			{
				if (xDoc.SelectSingleNode("//System") == null)
				{
					return false;
				}

				// KeyMode must have text under System; otherwise the method returns false and the
				// setting is not changed.
				Security.KeyMode = xDoc.SelectSingleNode("//System/KeyMode/text()").Value;
				return true;
			}
			catch (Exception)
			{
			}

			return false;
		}

		/// <summary>
		/// SetReferLicenceSetting
		/// </summary>
		/// <param name="xmlMessage">Xml Message</param>
		/// <param name="MessageNamespace">Message Namespace</param>
		/// <param name="ReferLicenceSetting">Refer licence setting to fill</param>
		/// <returns>Number of refer licence groups</returns>
        public static int SetReferLicenceSetting(string xmlMessage, string MessageNamespace, DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting)
		{
			XmlDocument xDoc = new XmlDocument();
			XmlNodeList nodes = null;
            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup referGroupData = null;

			// The message is parsed before the null-list check, so malformed XML throws to the
			// caller even when the list is null.
			xDoc.LoadXml(xmlMessage);

			XmlNamespaceManager xNSManager = new XmlNamespaceManager(xDoc.NameTable);
			xNSManager.AddNamespace("m", MessageNamespace);

            // With no list to add to, the method returns 0 without reading any group.
            if (ReferLicenceSetting.ReferLicenceGroupList == null)
            {

                return 0;
            }

			try
			{
                nodes = xDoc.SelectNodes("//ReferLicenceGroup");
                // Each group's XML goes to SetReferLicenceGroup, and a copy of the result is
                // appended; the list is not cleared, so repeated calls add the groups again.
                foreach (XmlNode referGroup in nodes)
                {
                    referGroupData = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();
                    SetReferLicenceGroup(referGroup.OuterXml, MessageNamespace, ref referGroupData);
                    ReferLicenceSetting.ReferLicenceGroupList.Add(referGroupData.Copy());
                }


				// Returns the number of ReferLicenceGroup elements in the reply. If one of them
				// throws, the method returns 0 instead, although earlier groups were already
				// appended: with three groups and a failure on the second, the list gains one
				// group and the method returns 0.
				return nodes.Count;
			}
			catch (Exception)
			{

			}

			return 0;

		}

		#endregion

	}

	#endregion
}
