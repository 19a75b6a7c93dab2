// Part of the OpenAPISDK stand-in: the registered report handlers. The device calls them when it
// finishes an asynchronous package-data write.
using System.Collections.Generic;
using System.Xml;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.OpenAPISDK.Device
{
    public static class CReportHub
    {
        private static readonly Dictionary<string, DevRptHandler> myHandlers = new Dictionary<string, DevRptHandler>();

        private static string Key(string msgName, string address) { return msgName + "|" + address; }

        public static void Add(string msgName, string address, int port, DevRptHandler handler)
        {
            lock (myHandlers) { myHandlers[Key(msgName, address)] = handler; }
        }

        public static void Remove(string msgName, string address, int port)
        {
            lock (myHandlers) { myHandlers.Remove(Key(msgName, address)); }
        }

        /// <summary>Sends the report to the handler registered for it; false when none is.</summary>
        public static bool Raise(string msgName, string address, XmlElement message)
        {
            DevRptHandler h;
            lock (myHandlers) { myHandlers.TryGetValue(Key(msgName, address), out h); }
            if (h == null) return false;
            h(null, new DevReqCallbackArg(msgName, message, address));
            return true;
        }
    }
}
