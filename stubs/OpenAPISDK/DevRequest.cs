// Stand-in for DRADEVIO.OpenAPISDK.BaseLayer.DevRequest (device SDK): registration of callbacks for
// the reports a device sends back (DevRptSetPackageDataStatus / DevRptSetPackageDataResult).
using System;
using System.Collections.Generic;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.Device;

namespace DRADEVIO.OpenAPISDK.BaseLayer.DevRequest
{
    public class DevReqManager
    {
        public bool IsSSL { get; set; }
        public string CertificateFile { get; set; }
        public int CallBackTimeout { get; private set; }

        public void SetCallBackTimeout(int timeout)
        {
            CallBackTimeout = timeout;
        }

        /// <summary>The handler gets the named report of the described device.</summary>
        public void AddDevReqCallback(string msgName, DevRptHandler handler, DeviceNetDescription device, int port)
        {
            CReportHub.Add(msgName, device.IPAddress, port, handler);
        }

        public void DelDevReqCallback(string msgName, DeviceNetDescription device, int port)
        {
            CReportHub.Remove(msgName, device.IPAddress, port);
        }
    }

    public static class DevReqManagerFactory
    {
        public static DevReqManager CreateInstance()
        {
            return new DevReqManager();
        }
    }
}
