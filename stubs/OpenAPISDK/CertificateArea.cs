// Part of the OpenAPISDK stand-in device: the external (root, intermediate, ...) certificates
// (AppReqSet/Delete/GetExternalCertificate...). Each certificate is kept as the attached file in the
// device's "certificates" folder, named by its number and type; a read answers, per type, each
// certificate's number, issuer, subject and validity as read from the certificate itself.
using System;
using System.IO;
using System.Linq;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        private string CertificateFolder { get { return Path.Combine(Folder, "certificates"); } }

        private static int CertificateId(string file)
        {
            return Num(Path.GetFileNameWithoutExtension(file).Split('-')[0]);
        }

        /// <summary>Keeps the attached certificate under the lowest free number; a file that is no certificate is refused.</summary>
        private string SetExternalCertificate(XmlDocument req, string ns, string operation, string attachFile)
        {
            if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            if (attachFile == null || !File.Exists(attachFile) || new FileInfo(attachFile).Length != Num(Text(req, "CertSize")))
            {
                return Fault(ns, operation, "InvalidParameter", "The attached certificate is missing or not of the size given");
            }
            try
            {
                new X509Certificate2(File.ReadAllBytes(attachFile)).Dispose();
            }
            catch (Exception)
            {
                return Fault(ns, operation, "InvalidParameter", "The attached file is not a certificate");
            }
            Directory.CreateDirectory(CertificateFolder);
            int id = Enumerable.Range(1, 1000).First(n => !Directory.GetFiles(CertificateFolder).Any(f => CertificateId(f) == n));
            File.Copy(attachFile, Path.Combine(CertificateFolder, id + "-" + (Text(req, "CertType") ?? "Root") + ".der"));
            return Ack(operation, ns, "<CertId>" + id + "</CertId>");
        }

        private string DeleteExternalCertificate(XmlDocument req, string ns, string operation)
        {
            if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            string file = Directory.Exists(CertificateFolder) ? Directory.GetFiles(CertificateFolder).FirstOrDefault(f => CertificateId(f) == Num(Text(req, "CertId"))) : null;
            if (file == null)
            {
                return Fault(ns, operation, "NotFound", "Certificate " + Text(req, "CertId") + " is not registered");
            }
            File.Delete(file);
            return Ack(operation, ns, "");
        }

        /// <summary>The certificates of the requested type in number order.</summary>
        private string GetExternalCertificateInfo(XmlDocument req, string ns, string operation)
        {
            string type = Text(req, "CertType");
            StringBuilder sb = new StringBuilder("<ExternalCertificateInfoList>");
            if (Directory.Exists(CertificateFolder))
            {
                foreach (string file in Directory.GetFiles(CertificateFolder).Where(f => f.EndsWith("-" + type + ".der")).OrderBy(CertificateId))
                {
                    using (X509Certificate2 cert = new X509Certificate2(File.ReadAllBytes(file)))
                    {
                        sb.Append("<ExternalCertificateInfo><CertId>" + CertificateId(file) + "</CertId><Issuer>" + Escape(cert.Issuer) + "</Issuer><Subject>"
                            + Escape(cert.Subject) + "</Subject>" + Moment("ValidStart", cert.NotBefore.ToUniversalTime()) + Moment("ValidEnd", cert.NotAfter.ToUniversalTime())
                            + "</ExternalCertificateInfo>");
                    }
                }
            }
            return Ack(operation, ns, sb.Append("</ExternalCertificateInfoList>").ToString());
        }

        private static string Moment(string name, DateTime t)
        {
            return "<" + name + "><Year>" + t.Year + "</Year><Month>" + t.Month + "</Month><Day>" + t.Day + "</Day><Hour>" + t.Hour + "</Hour><Minute>"
                + t.Minute + "</Minute><Second>" + t.Second + "</Second></" + name + ">";
        }
    }
}
