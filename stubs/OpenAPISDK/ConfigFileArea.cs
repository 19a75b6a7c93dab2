// Part of the OpenAPISDK stand-in device: the configuration file (AppReqSetConfigFile). The device
// takes the attached file when its size is the FileSize the request names and keeps it as
// "config.bin" in the device's folder.
using System.IO;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        private string SetConfigFile(XmlDocument req, string ns, string operation, string attachFile)
        {
            if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            if (attachFile == null || !File.Exists(attachFile) || new FileInfo(attachFile).Length != Num(Text(req, "FileSize")))
            {
                return Fault(ns, operation, "InvalidParameter", "The attached configuration file is missing or not of the size given");
            }
            File.Copy(attachFile, Path.Combine(Folder, "config.bin"), true);
            return Ack(operation, ns, "");
        }
    }
}
