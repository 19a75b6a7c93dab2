// Stand-in for DRADEVIO.OpenAPISDK.BaseLayer.DataModels (device SDK): versions, device addresses
// and the callback argument of device reports.
using System;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.BaseLayer.DataModels
{
    /// <summary>OpenAPI version (major.minor).</summary>
    public class Version
    {
        public short Major { get; set; }
        public short Minor { get; set; }

        public override string ToString() { return Major + "." + Minor; }
    }

    /// <summary>OpenAPI version as the requests carry it.</summary>
    public class ExVersion : Version
    {
    }

    /// <summary>Network address of a device whose reports are awaited.</summary>
    public class DeviceNetDescription
    {
        public string IPAddress { get; set; }
    }

    /// <summary>Sender of a device report.</summary>
    public class DeviceInfo
    {
        public string IPAddress { get; set; }
    }

    /// <summary>One report a device sent back: its message name and body.</summary>
    public class DevReqCallbackArg : EventArgs
    {
        public DevReqCallbackArg(string msgName, XmlElement message, string ipAddress)
        {
            OpenAPIMsgName = msgName;
            OpenAPIMessage = message;
            DeviceInfo = new DeviceInfo { IPAddress = ipAddress };
        }

        public string OpenAPIMsgName { get; private set; }
        public XmlElement OpenAPIMessage { get; private set; }
        public DeviceInfo DeviceInfo { get; private set; }
    }

    public delegate void DevRptHandler(object sender, DevReqCallbackArg e);
}
