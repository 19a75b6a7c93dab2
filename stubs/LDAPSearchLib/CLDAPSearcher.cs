// Stand-in for DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.CLDAPSearcher (with
// Data.CSearchItemDataCollection): builds RFC 4515 filters and searches one directory server
// through System.DirectoryServices. A result is string[item, row]: one line per requested item in
// the order added, then one more line with the entry's ADsPath.
using System;
using System.Collections;
using System.Collections.Generic;
using System.DirectoryServices;
using System.Runtime.InteropServices;
using System.Text;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Constant.Fixed;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data;
using DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info;

namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib
{
    public class CLDAPSearcher
    {
        public CSearchItemDataCollection SearchItemDataCollection { get; } = new CSearchItemDataCollection();

        private CProviderDataInfo myInfo;
        private string myUser;
        private string myPassword;

        /// <summary>
        /// One filter term for attribute strAttribute. An empty value gives "" when blnEmptyIsNone
        /// is set, else a presence term (attr=*).
        /// </summary>
        public string GetItemFilter(string strAttribute, string strValue, SEARCH_FILTER_MODE enmMode, bool blnEmptyIsNone)
        {
            if (string.IsNullOrEmpty(strValue))
            {
                return blnEmptyIsNone ? "" : "(" + strAttribute + "=*)";
            }
            string v = escape(strValue);
            switch (enmMode)
            {
                case SEARCH_FILTER_MODE.PREFIX_MATCHING: return "(" + strAttribute + "=" + v + "*)";
                case SEARCH_FILTER_MODE.INCLUDE: return "(" + strAttribute + "=*" + v + "*)";
                case SEARCH_FILTER_MODE.COMPLETE_MATCHING: return "(" + strAttribute + "=" + v + ")";
                case SEARCH_FILTER_MODE.DELIMITATION: return "(!(" + strAttribute + "=*" + v + "*))";
                default: throw new ArgumentOutOfRangeException("enmMode");
            }
        }

        /// <summary>
        /// Entries matching all filter terms, one row per entry, at most MaxHitNumber of them
        /// (SIZELIMIT when there are more). intSortItem orders the rows by that item's value; -1
        /// keeps the server's order. A "usercertificate" item puts True/False in its cell and the
        /// DER bytes into htCerts under the row number.
        /// </summary>
        public ESearchStatus Search_AbbrUser(CProviderDataInfo objInfo, string strFilter, int intSortItem, ref string[,] strData, Hashtable htCerts)
        {
            List<string[]> rows = new List<string[]>();
            List<byte[]> certs = new List<byte[]>();
            ESearchStatus status = search(objInfo, strFilter, objInfo.MaxHitNumber, false, rows, certs);
            if (status != ESearchStatus.SUCCESS && status != ESearchStatus.SIZELIMIT) return status;
            if (rows.Count == 0) return ESearchStatus.NOT_FOUND;

            int[] order = new int[rows.Count];
            for (int i = 0; i < order.Length; i++) order[i] = i;
            if (intSortItem >= 0)
            {
                Array.Sort(order, (a, b) =>
                {
                    int c = string.Compare(rows[a][intSortItem], rows[b][intSortItem], StringComparison.CurrentCulture);
                    return c != 0 ? c : a.CompareTo(b);
                });
            }
            strData = new string[SearchItemDataCollection.Count + 1, rows.Count];
            for (int r = 0; r < order.Length; r++)
            {
                for (int c = 0; c <= SearchItemDataCollection.Count; c++) strData[c, r] = rows[order[r]][c];
                if (htCerts != null && certs[order[r]] != null) htCerts[r.ToString()] = certs[order[r]];
            }
            return status;
        }

        public ESearchStatus Search_AbbrUser(CProviderDataInfo objInfo, string strFilter, ESearchKind enmSortItem, ref string[,] strData, Hashtable htCerts)
        {
            return Search_AbbrUser(objInfo, strFilter, (int)enmSortItem, ref strData, htCerts);
        }

        /// <summary>
        /// Department names: one row per value of the first item (an entry in two OUs gives two
        /// rows), with no hit limit; other items and the ADsPath as in Search_AbbrUser.
        /// </summary>
        public ESearchStatus Search_Track(CProviderDataInfo objInfo, string strFilter, ref string[,] strData)
        {
            List<string[]> rows = new List<string[]>();
            ESearchStatus status = search(objInfo, strFilter, 0, true, rows, null);
            if (status != ESearchStatus.SUCCESS) return status;
            if (rows.Count == 0) return ESearchStatus.NOT_FOUND;
            strData = new string[SearchItemDataCollection.Count + 1, rows.Count];
            for (int r = 0; r < rows.Count; r++)
            {
                for (int c = 0; c <= SearchItemDataCollection.Count; c++) strData[c, r] = rows[r][c];
            }
            return status;
        }

        private ESearchStatus search(CProviderDataInfo objInfo, string strFilter, int intMaxHit, bool blnEachFirstValue, List<string[]> rows, List<byte[]> certs)
        {
            if (string.IsNullOrEmpty(objInfo.ServerAddress)) return ESearchStatus.NO_SERVER;
            string path = "LDAP://" + objInfo.ServerAddress + (string.IsNullOrEmpty(objInfo.PortNumber) ? "" : ":" + objInfo.PortNumber)
                + (string.IsNullOrEmpty(objInfo.SerchRoot) ? "" : "/" + objInfo.SerchRoot);
            AuthenticationTypes auth = objInfo.SSL == 1 ? AuthenticationTypes.SecureSocketsLayer : AuthenticationTypes.None;
            string user = null;
            string password = null;
            switch (objInfo.Auth)
            {
                case "Simple":
                    user = objInfo.UserName;
                    password = objInfo.Password;
                    break;
                case "NTLM":
                    // No NTLM bind here: a simple bind as DOMAIN\user.
                    user = string.IsNullOrEmpty(objInfo.DomainName) ? objInfo.UserName : objInfo.DomainName + "\\" + objInfo.UserName;
                    password = objInfo.Password;
                    break;
                default:
                    auth |= AuthenticationTypes.Anonymous;
                    break;
            }
            myInfo = objInfo;
            myUser = user;
            myPassword = password;
            string filter = string.IsNullOrEmpty(strFilter) ? "(objectClass=*)" : "(&" + strFilter + ")";
            List<string> attributes = new List<string>();
            for (int i = 0; i < SearchItemDataCollection.Count; i++) attributes.Add(SearchItemDataCollection.AttributeOf(i));

            try
            {
                using (DirectoryEntry root = new DirectoryEntry(path, user, password, auth))
                using (DirectorySearcher searcher = new DirectorySearcher(root, filter, attributes.ToArray(), SearchScope.Subtree))
                {
                    searcher.ServerTimeLimit = TimeSpan.FromSeconds(objInfo.Timeout);
                    searcher.ClientTimeout = TimeSpan.FromSeconds(objInfo.Timeout);
                    if (intMaxHit > 0) searcher.SizeLimit = intMaxHit + 1;
                    using (SearchResultCollection results = searcher.FindAll())
                    {
                        foreach (SearchResult result in results)
                        {
                            if (intMaxHit > 0 && rows.Count == intMaxHit) return ESearchStatus.SIZELIMIT;
                            addRows(result, blnEachFirstValue, rows, certs);
                        }
                    }
                }
                return ESearchStatus.SUCCESS;
            }
            catch (Exception ex)
            {
                return toStatus(ex);
            }
        }

        private void addRows(SearchResult result, bool blnEachFirstValue, List<string[]> rows, List<byte[]> certs)
        {
            int n = SearchItemDataCollection.Count;
            string[] row = new string[n + 1];
            byte[] cert = null;
            for (int i = 0; i < n; i++)
            {
                ResultPropertyValueCollection values = valuesOf(result, SearchItemDataCollection.AttributeOf(i));
                if (SearchItemDataCollection.AttributeOf(i).Equals("usercertificate", StringComparison.OrdinalIgnoreCase))
                {
                    cert = values != null && values.Count > 0 ? (values[0] as byte[] ?? readBinary(result.Path, SearchItemDataCollection.AttributeOf(i))) : null;
                    row[i] = cert != null ? "True" : "False";
                }
                else
                {
                    row[i] = values != null && values.Count > 0 ? toText(values[0]) : "";
                }
            }
            row[n] = result.Path;
            ResultPropertyValueCollection first = n > 0 ? valuesOf(result, SearchItemDataCollection.AttributeOf(0)) : null;
            if (blnEachFirstValue && first != null && first.Count > 1)
            {
                foreach (object value in first)
                {
                    string[] copy = (string[])row.Clone();
                    copy[0] = toText(value);
                    rows.Add(copy);
                }
                return;
            }
            rows.Add(row);
            if (certs != null) certs.Add(cert);
        }

        private static ResultPropertyValueCollection valuesOf(SearchResult result, string strAttribute)
        {
            foreach (string name in result.Properties.PropertyNames)
            {
                if (string.Equals(name, strAttribute, StringComparison.OrdinalIgnoreCase)
                    || name.StartsWith(strAttribute + ";", StringComparison.OrdinalIgnoreCase))
                {
                    return result.Properties[name];
                }
            }
            return null;
        }

        private static string toText(object value)
        {
            byte[] bytes = value as byte[];
            return bytes != null ? Encoding.UTF8.GetString(bytes) : Convert.ToString(value);
        }

        /// <summary>
        /// Mono's System.DirectoryServices hands binary values over as text, which loses bytes:
        /// the value is read again through the LDAP client it is built on (Novell.Directory.Ldap).
        /// </summary>
        private byte[] readBinary(string strADsPath, string strAttribute)
        {
            Type type = Type.GetType("Novell.Directory.Ldap.LdapConnection, Novell.Directory.Ldap, Version=4.0.0.0, Culture=neutral, PublicKeyToken=0738eb9f132ed756");
            if (type == null) return null;
            string dn = strADsPath.Substring(strADsPath.IndexOf('/', 7) + 1);
            dynamic connection = Activator.CreateInstance(type);
            try
            {
                connection.SecureSocketLayer = myInfo.SSL == 1;
                connection.Connect(myInfo.ServerAddress, string.IsNullOrEmpty(myInfo.PortNumber) ? (myInfo.SSL == 1 ? 636 : 389) : Convert.ToInt32(myInfo.PortNumber));
                if (myUser != null) connection.Bind(myUser, myPassword);
                string name = strAttribute + ";binary";
                dynamic entry = connection.Read(dn, new string[] { name });
                dynamic attribute = entry.getAttribute(name);
                if (attribute == null) return null;
                sbyte[] value = attribute.ByteValue;
                byte[] bytes = new byte[value.Length];
                Buffer.BlockCopy(value, 0, bytes, 0, value.Length);
                return bytes;
            }
            finally
            {
                connection.Disconnect();
            }
        }

        private static ESearchStatus toStatus(Exception ex)
        {
            string message = (ex.Message + " " + (ex.InnerException != null ? ex.InnerException.Message : "")).ToLowerInvariant();
            if (message.Contains("invalid credentials") || message.Contains("inappropriate authentication") || message.Contains("logon failure")) return ESearchStatus.AUTH_ERROR;
            if (message.Contains("size limit")) return ESearchStatus.SIZELIMIT;
            if (message.Contains("time limit") || message.Contains("timeout") || message.Contains("timed out")) return ESearchStatus.TIME_OUT;
            if (message.Contains("no such object")) return ESearchStatus.NOT_FOUND;
            if (message.Contains("connect") || message.Contains("server") || ex is COMException) return ESearchStatus.CONNECT_ERROR;
            return ESearchStatus.ERROR;
        }

        private static string escape(string strValue)
        {
            StringBuilder sb = new StringBuilder();
            foreach (char c in strValue)
            {
                switch (c)
                {
                    case '*': sb.Append("\\2a"); break;
                    case '(': sb.Append("\\28"); break;
                    case ')': sb.Append("\\29"); break;
                    case '\\': sb.Append("\\5c"); break;
                    case '\0': sb.Append("\\00"); break;
                    default: sb.Append(c); break;
                }
            }
            return sb.ToString();
        }
    }
}

namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data
{
    /// <summary>The attributes a search returns, in order.</summary>
    public class CSearchItemDataCollection
    {
        private readonly List<string> myNames = new List<string>();

        public void AddItemName(string strName)
        {
            myNames.Add(strName);
        }

        internal int Count { get { return myNames.Count; } }

        /// <summary>
        /// The attribute an item reads. A name that repeats an earlier one with a number added
        /// ("Ou2" after "Ou") reads that same attribute again.
        /// </summary>
        internal string AttributeOf(int intIndex)
        {
            string name = myNames[intIndex];
            string trimmed = name.TrimEnd('0', '1', '2', '3', '4', '5', '6', '7', '8', '9');
            if (trimmed.Length > 0 && trimmed.Length < name.Length)
            {
                for (int i = 0; i < intIndex; i++)
                {
                    if (string.Equals(myNames[i], trimmed, StringComparison.OrdinalIgnoreCase)) return myNames[i];
                }
            }
            return name;
        }
    }
}
