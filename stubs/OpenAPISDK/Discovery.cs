// Stand-in for DRADEVIO.OpenAPISDK.BaseLayer.Discovery (device SDK): reads a device's description.
using System;
using System.Xml;
using DRADEVIO.OpenAPISDK.Device;

namespace DRADEVIO.OpenAPISDK.BaseLayer.Discovery
{
    public class DeviceDescription
    {
        /// <summary>
        /// The device description of the device the URL names (http://host/OpenAPI/DeviceDescription/):
        /// its OpenAPI version and connection settings; null when no device answers there.
        /// </summary>
        public static XmlDocument GetDeviceCapabilityByHttp(string url, int timeout)
        {
            return GetDeviceCapabilityByHttp(url, timeout, null);
        }

        public static XmlDocument GetDeviceCapabilityByHttp(string url, int timeout, string userAgent)
        {
            Uri uri = new Uri(url);
            string host = uri.Host.Trim('[', ']');
            CStoredDevice dev = CStoredDevice.Find(host);
            return dev == null ? null : dev.GetDescription();
        }
    }
}
