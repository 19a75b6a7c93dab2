// Stand-in for DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Utility.ADsPathUtl.
namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Utility
{
    public class ADsPathUtl
    {
        /// <summary>
        /// The organizational unit an entry sits in: the value of the first OU= part of the DN in
        /// an ADsPath ("LDAP://host:389/cn=Ann,ou=Sales,dc=example,dc=com" gives "Sales"); "" when
        /// the DN has none.
        /// </summary>
        public static string ToOU(string strADsPath)
        {
            if (string.IsNullOrEmpty(strADsPath)) return "";
            string dn = strADsPath;
            if (dn.StartsWith("LDAP://", System.StringComparison.OrdinalIgnoreCase))
            {
                int slash = dn.IndexOf('/', 7);
                dn = slash < 0 ? "" : dn.Substring(slash + 1);
            }
            foreach (string rdn in dn.Split(','))
            {
                string part = rdn.Trim();
                if (part.StartsWith("ou=", System.StringComparison.OrdinalIgnoreCase)) return part.Substring(3).Trim();
            }
            return "";
        }
    }
}
