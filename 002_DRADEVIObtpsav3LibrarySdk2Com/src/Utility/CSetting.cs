/*
 * Reads the plain and SSL callback port numbers from the "Com" registry subkey through CRegistry.
 * When a stored value is missing or invalid, it writes a default back to the registry, so later
 * calls find a usable number.
 */
using DRADEVIO.bt.psa.v2.Library.AppSetting;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// SDK2通信用の設定クラス。
    /// </summary>
    public class CSetting
    {
        /// <summary>レジストリサブキー名</summary>
        private const string REG_SUB_KEY = "Com";
        private const int DEF_CALLBACK_PORT = 51987;
        private const int DEF_CALLBACK_PORT_SSL = 51988;

        /// <summary>
        /// WebサーバポートNo取得。
        /// </summary>
        /// <returns>Port</returns>
        public static int GetDevReqPort()
        {
            CRegistry oReg = new CRegistry(REG_SUB_KEY);
            // Convert.ToString turns a missing (null) value into an empty string, which the check
            // below treats the same as unparsable text.
            string strPort = System.Convert.ToString(oReg.GetValue("DevReqBulkCopyPort"));
            int nPort;
            if ("".Equals(strPort) || (!int.TryParse(strPort, out nPort)))
            {
                // Example: a stored "abc" is replaced by 51987 in the registry and in the return
                // value. A stored "8080" is returned unchanged with no registry write.
                strPort = DEF_CALLBACK_PORT.ToString();
                oReg.SetValue("DevReqBulkCopyPort", strPort);
            }
            return System.Convert.ToInt32(strPort);
        }

        /// <summary>
        /// WebサーバポートNo_SSL取得。
        /// </summary>
        /// <returns>Port_SSL</returns>
        public static int GetDevReqPortSSL()
        {
            CRegistry oReg = new CRegistry(REG_SUB_KEY);
            string strPortSSL = System.Convert.ToString(oReg.GetValue("DevReqBulkCopyPortSSL"));
            int nPortSSL;
            // A stored value equal to the non-SSL default 51987 is also reset to 51988, so the SSL
            // port does not fall back to that same number. The comparison is with the default, not
            // with the non-SSL port actually stored.
            if ("".Equals(strPortSSL) || (!int.TryParse(strPortSSL, out nPortSSL)) || DEF_CALLBACK_PORT.ToString().Equals(strPortSSL))
            {
                strPortSSL = DEF_CALLBACK_PORT_SSL.ToString();
                oReg.SetValue("DevReqBulkCopyPortSSL", strPortSSL);
            }
            return System.Convert.ToInt32(strPortSSL);
        }

        private static bool IsNumeric(string sCheck)
        {
            double dValue = 0;
            return double.TryParse(sCheck, out dValue);
        }
    }
}
