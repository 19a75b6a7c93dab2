using System.Collections.Generic;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// Hands out error codes for log lines: the source name and a running number per source,
    /// e.g. "CBulkCopyLoad-0003" for the third error reported by CBulkCopyLoad in this process.
    /// </summary>
    public static class CErrorUtility
    {
        private static readonly Dictionary<string, int> myCounters = new Dictionary<string, int>();

        public static string GetErrorCode(string sSource)
        {
            lock (myCounters)
            {
                int n;
                myCounters.TryGetValue(sSource, out n);
                myCounters[sSource] = ++n;
                return sSource + "-" + n.ToString("D4");
            }
        }
    }
}
