// Stand-in for DRADEVIO.OpenAPISDK.BaseLayer.AppRequest (device SDK): sends one OpenAPI operation
// to a device and returns the device's SOAP reply. The device is the file-backed stand-in device.
using System;
using System.Security.Cryptography.X509Certificates;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.Device;

namespace DRADEVIO.OpenAPISDK.BaseLayer.AppRequest
{
    public class AppRequest
    {
        private readonly string myHost;
        private readonly int myPort;
        private readonly string myUser;
        private readonly string myPassword;
        private readonly ExVersion myVersion;

        public AppRequest(string host, int port, bool ssl, string user, string password, ExVersion version)
        {
            myHost = host;
            myPort = port;
            UseSSL = ssl;
            myUser = user;
            myPassword = password;
            myVersion = version;
        }

        public int Timeout { get; set; }
        public bool KeepAlive { get; set; }
        public bool UseSSL { get; set; }
        public X509Certificate Certificate { get; set; }

        public string Request(string operation, int retryCount, int retryWait, string body)
        {
            return Request(operation, retryCount, retryWait, body, null, false);
        }

        /// <summary>
        /// Sends the operation with its XML body; an attachment file goes with it, or, when
        /// attachOutput is true, the device's attachment is written to that file.
        /// </summary>
        public string Request(string operation, int retryCount, int retryWait, string body, string attachFile, bool attachOutput)
        {
            CStoredDevice dev = CStoredDevice.Find(myHost);
            if (dev == null)
            {
                throw new System.Net.WebException("No device answers at " + myHost + ":" + myPort);
            }
            return dev.Handle(operation, body, attachFile, attachOutput, myVersion);
        }
    }
}
