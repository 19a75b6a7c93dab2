// Part of the OpenAPISDK stand-in device: answers the OpenAPI operations.
using System;
using System.IO;
using System.Xml;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>Answers one operation with an Ack reply or a Fault.</summary>
        public string Handle(string operation, string body, string attachFile, bool attachOutput, ExVersion version)
        {
            XmlDocument req = new XmlDocument();
            try
            {
                req.LoadXml(body);
            }
            catch (XmlException ex)
            {
                return Fault("InvalidMessage", ex.Message);
            }
            string ns = string.Format("http://www.dradevio.com/service/OpenAPI-{0}-{1}", GetSetting("Major"), GetSetting("Minor"));
            switch (operation)
            {
                case "AppReqLogin":
                    return Login(req, ns);
                case "AppReqLogout":
                    SetSetting("AuthKey", "");
                    Save();
                    return Ack("AppResLogout", ns, "");
                default:
                    return Fault("NotSupported", "The device does not support " + operation);
            }
        }

        public static string Ack(string resName, string ns, string inner)
        {
            return Envelope("<" + resName + " xmlns=\"" + ns + "\"><Result><ResultInfo>Ack</ResultInfo></Result>" + inner + "</" + resName + ">");
        }

        private string Login(XmlDocument req, string ns)
        {
            string password = Text(req, "Password");
            if (password != GetSetting("AdminPassword"))
            {
                return Fault("AuthenticationError", "Wrong password");
            }
            string key = Guid.NewGuid().ToString("N");
            SetSetting("AuthKey", key);
            Save();
            return Ack("AppResLogin", ns, "<AuthKey>" + key + "</AuthKey>");
        }

        public static string Text(XmlDocument doc, string localName)
        {
            XmlNodeList l = doc.GetElementsByTagName(localName);
            if (l.Count == 0)
            {
                foreach (XmlNode n in doc.SelectNodes("//*[local-name()='" + localName + "']")) return n.InnerText;
                return null;
            }
            return l[0].InnerText;
        }
    }
}
