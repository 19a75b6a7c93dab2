// Stand-in for DRADEVIO.bt.psa.v3.Library.HttpConnect.HttpSecuredConnection. Sdk2Com names the
// class in a using alias (CAbstractMfpAccess.CertificateAndVersion.cs) and calls none of its members.
namespace DRADEVIO.bt.psa.v3.Library.HttpConnect
{
    public class HttpSecuredConnection
    {
    }
}
