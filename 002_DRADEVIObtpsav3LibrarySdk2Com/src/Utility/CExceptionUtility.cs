using System;
using System.Diagnostics;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// Reports an exception caught by a job: the source, the error codes it was given and the
    /// exception go to the trace listeners.
    /// </summary>
    public static class CExceptionUtility
    {
        public static void SetCustomExceptionHandler(string sSource, Exception ex, params string[] errorCodes)
        {
            string codes = (errorCodes == null || errorCodes.Length == 0) ? "" : " [" + string.Join(",", errorCodes) + "]";
            Trace.TraceError(sSource + codes + ": " + ex);
        }
    }
}
