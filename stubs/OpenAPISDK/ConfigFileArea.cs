// Part of the OpenAPISDK stand-in device: the configuration file (AppReqSetConfigFile,
// AppReqGetConfigFile). The device takes the attached file when its size is the FileSize the request
// names and keeps it as "config.bin" in the device's folder; a read hands that file back as the
// attachment (an empty one while none was stored).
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

        private string GetConfigFile(string ns, string operation, string attachFile)
        {
            string stored = Path.Combine(Folder, "config.bin");
            byte[] data = File.Exists(stored) ? File.ReadAllBytes(stored) : new byte[0];
            if (attachFile != null) File.WriteAllBytes(attachFile, data);
            return Ack(operation, ns, "<FileSize>" + data.Length + "</FileSize>");
        }
    }
}
