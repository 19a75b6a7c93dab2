/*
 * Holds the operator authentication key sent in a package-data request, serialized as type
 * OperatorInfo.
 */
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message
{
    // OperatorInfo 
    [XmlTypeAttribute(TypeName = "OperatorInfo")]
    public class COperatorInfo
    {
        public string AuthKey;

        public COperatorInfo()
        {
        }
    }
}
