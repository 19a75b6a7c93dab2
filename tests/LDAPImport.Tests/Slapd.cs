/*
 * Starts a private slapd for the test collection. The constructor writes a schema extension and a
 * config into a fresh temp folder, binds slapd to a free loopback port, waits until it accepts
 * connections, loads the test entries with ldapadd and records the server in a fresh registry key.
 * Dispose stops the process and removes the registry key and the folder. Test parallelization is
 * turned off for the whole assembly, so tests that share this one server and the common registry
 * parent run one after another.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info;
using Microsoft.Win32;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace LDAPImport.Tests
{
    /// <summary>
    /// Debian's slapd on a free 127.0.0.1 port with its own temp config and database, holding a few
    /// people in two OUs; and a server list under a temp registry path pointing at it.
    /// </summary>
    public sealed class Slapd : IDisposable
    {
        public const string Base = "dc=example,dc=com";
        /// <summary>
        /// These certificate bytes are stored as Ann Lee's userCertificate;binary, and tests
        /// compare the imported CertData and CertSize with them.
        /// </summary>
        public static readonly byte[] AnnCertificate = Convert.FromBase64String("MIICADCCAWmgAwIBAgIUZtIeSozrBGiVjkvv5niSfsjFZO4wDQYJKoZIhvcNAQELBQAwEjEQMA4GA1UEAwwHQW5uIExlZTAeFw0yNjEyMTQxNjM0NDFaFw0yNjEyMTUxNjM0NDFaMBIxEDAOBgNVBAMMB0FubiBMZWUwgZ8wDQYJKoZIhvcNAQEBBQADgY0AMIGJAoGBALR5s4ahaaYsQrXpcAGDe9gVgm37biMl8g9ErNQxYXw6tug0++EfscolPcvQQqiMnB9Wug13ai4nZRQu1t/mleAEh/S+PtohOWpdKRFmG1OaHSxmQaHUpMAQQdHW5Y+eBqNEtTFJBpKGmVt3+Htop385cADVjExgbxElroGPmcOJAgMBAAGjUzBRMB0GA1UdDgQWBBSEg7LrVjJ70F6Ojxq7+DIv9EniLDAfBgNVHSMEGDAWgBSEg7LrVjJ70F6Ojxq7+DIv9EniLDAPBgNVHRMBAf8EBTADAQH/MA0GCSqGSIb3DQEBCwUAA4GBAFLHm1+6CbcaIR5rnfFQaQelJe4lfTwE381qWxIV5eDvhPVLmlBcBo3Kt7DZzxT+TFWHbU27HgYZvfQFx8nBTG2PibSf15P0kDBsOW+g5vF1rRUCuysG/sDp+XM1BVQ8Vgt92qskVwOJrk1m/ya94OdqD0YANtIenmqNxhbaEZ22");

        private readonly string myDir = Path.Combine(Path.GetTempPath(), "ldapimport-" + Guid.NewGuid().ToString("N"));
        private readonly Process mySlapd;
        public int Port { get; }
        public string RegistryPath { get; } = @"SOFTWARE\DRADEVIO.Tests\" + Guid.NewGuid().ToString("N");

        public Slapd()
        {
            // The database folder must exist before slapd starts, since the config's directory
            // line points at it.
            Directory.CreateDirectory(Path.Combine(myDir, "db"));
            // Defines the department attribute, matched without regard to case for equality and
            // substrings, and the auxiliary class that lets inetOrgPerson entries carry it.
            File.WriteAllText(Path.Combine(myDir, "ext.schema"),
                "attributetype ( 1.3.6.1.4.1.99999.1.1 NAME 'department' EQUALITY caseIgnoreMatch SUBSTR caseIgnoreSubstringsMatch SYNTAX 1.3.6.1.4.1.1466.115.121.1.15 )\n" +
                "objectclass ( 1.3.6.1.4.1.99999.2.1 NAME 'departmentHolder' AUXILIARY MAY department )\n");
            File.WriteAllText(Path.Combine(myDir, "slapd.conf"), string.Join("\n",
                "include /etc/ldap/schema/core.schema", "include /etc/ldap/schema/cosine.schema", "include /etc/ldap/schema/inetorgperson.schema",
                "include " + Path.Combine(myDir, "ext.schema"), "moduleload back_mdb",
                "database mdb", "suffix \"" + Base + "\"", "rootdn \"cn=admin," + Base + "\"", "rootpw secret",
                "directory " + Path.Combine(myDir, "db"), "maxsize 10485760", ""));
            // Binding to port 0 lets the system pick a free port; the listener is then stopped so
            // that slapd can bind that port.
            TcpListener probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            Port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            // Uses /usr/sbin/slapd when present, otherwise whatever slapd is on the PATH; -d 0
            // keeps slapd in the foreground, so this process handle is the server itself and Kill
            // in Dispose stops it.
            mySlapd = Process.Start(new ProcessStartInfo(File.Exists("/usr/sbin/slapd") ? "/usr/sbin/slapd" : "slapd", "-f " + Path.Combine(myDir, "slapd.conf") + " -h ldap://127.0.0.1:" + Port + "/ -d 0")
            { UseShellExecute = false, RedirectStandardError = true, RedirectStandardOutput = true });
            // Polls the port every 100 ms and rethrows the connection error after 102 failed
            // tries, about ten seconds of waiting.
            for (int i = 0; ; i++)
            {
                try { using (new TcpClient("127.0.0.1", Port)) break; }
                catch (SocketException) { if (i > 100) throw; Thread.Sleep(100); }
            }
            // Two OUs with four people: three have mail, three have fax numbers, two are in
            // Marketing and one in Engineering, and one has a certificate. The tests' expected
            // lists follow from this mix.
            File.WriteAllText(Path.Combine(myDir, "data.ldif"), string.Join("\n",
                "dn: " + Base, "objectClass: dcObject", "objectClass: organization", "o: Example", "dc: example", "",
                "dn: ou=Sales," + Base, "objectClass: organizationalUnit", "ou: Sales", "",
                "dn: ou=Dev," + Base, "objectClass: organizationalUnit", "ou: Dev", "",
                "dn: cn=Ann Lee,ou=Sales," + Base, "objectClass: inetOrgPerson", "objectClass: departmentHolder", "cn: Ann Lee", "sn: Lee", "givenName: Ann",
                "mail: ann@example.com", "telephoneNumber: 111", "facsimileTelephoneNumber: 0311112222", "department: Marketing",
                "userCertificate;binary:: " + Convert.ToBase64String(AnnCertificate), "",
                "dn: cn=Bob Kim,ou=Dev," + Base, "objectClass: inetOrgPerson", "cn: Bob Kim", "sn: Kim", "givenName: Bob", "mail: bob@example.com",
                "facsimileTelephoneNumber: 0322223333", "",
                "dn: cn=Carol Ito,ou=Sales," + Base, "objectClass: inetOrgPerson", "objectClass: departmentHolder", "cn: Carol Ito", "sn: Ito", "givenName: Carol",
                "mail: carol@example.com", "department: Marketing", "",
                "dn: cn=Dave Ono,ou=Dev," + Base, "objectClass: inetOrgPerson", "objectClass: departmentHolder", "cn: Dave Ono", "sn: Ono", "givenName: Dave",
                "facsimileTelephoneNumber: 0344445555", "department: Engineering", ""));
            Process add = Process.Start(new ProcessStartInfo("ldapadd", "-x -H ldap://127.0.0.1:" + Port + " -D cn=admin," + Base + " -w secret -f " + Path.Combine(myDir, "data.ldif"))
            { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true });
            // Standard error is read to its end before waiting, and that text goes into the
            // exception if ldapadd fails.
            string error = add.StandardError.ReadToEnd();
            add.WaitForExit();
            if (add.ExitCode != 0) throw new InvalidOperationException("ldapadd: " + error);

            // One server entry, named Example, at the fixture's port; every job test's controller
            // reads it from RegistryPath.
            new CProviderDataController(DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed.ERegistryHKEYPlace.CURRENT_USER, RegistryPath)
                .ProviderInfoAdd(new CProviderDataInfo { DirName = "Example", ServerAddress = "127.0.0.1", PortNumber = Port.ToString(), SerchRoot = Base });
        }

        /// <summary>Removes the tests' registry key once no test path is left under it.</summary>
        internal static void DeleteIfEmpty(string path)
        {
            // Returns without deleting when the key is missing or still holds a subkey or a value,
            // so only an empty key is removed.
            using (RegistryKey key = Registry.CurrentUser.OpenSubKey(path))
            {
                if (key == null || key.SubKeyCount > 0 || key.ValueCount > 0) return;
            }
            Registry.CurrentUser.DeleteSubKey(path, false);
        }

        public void Dispose()
        {
            // Kill throws InvalidOperationException when the process has already exited; it is
            // ignored so the cleanup below still runs.
            try { mySlapd.Kill(); mySlapd.WaitForExit(5000); } catch (InvalidOperationException) { }
            Registry.CurrentUser.DeleteSubKeyTree(RegistryPath, false);
            DeleteIfEmpty(@"SOFTWARE\DRADEVIO.Tests");
            Directory.Delete(myDir, true);
        }
    }

    /// <summary>
    /// Ties the "slapd" collection name to this fixture, so JobTests and RuleTests share one
    /// instance, disposed after the last of their tests.
    /// </summary>
    [CollectionDefinition("slapd")]
    public class SlapdCollection : ICollectionFixture<Slapd> { }
}
