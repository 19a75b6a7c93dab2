// Stand-in for DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info.CProviderDataInfo: one LDAP
// directory server entry of the PC-side server list.
namespace DRADEVIO.bt.psa.v2.Library.LDAPSearchLib.Data.Info
{
    public class CProviderDataInfo
    {
        public string DirName { get; set; } = "";
        public string ServerAddress { get; set; } = "";
        public string SerchRoot { get; set; } = "";
        public string PortNumber { get; set; } = "389";
        /// <summary>"Anonymous", "Simple" or "NTLM".</summary>
        public string Auth { get; set; } = "Anonymous";
        public string DomainName { get; set; } = "";
        public string UserName { get; set; } = "";
        public string Password { get; set; } = "";
        public int MaxHitNumber { get; set; } = 100;
        /// <summary>Seconds.</summary>
        public int Timeout { get; set; } = 30;
        /// <summary>1 = LDAPS.</summary>
        public int SSL { get; set; }

        public CProviderDataInfo Copy()
        {
            return (CProviderDataInfo)MemberwiseClone();
        }
    }
}
