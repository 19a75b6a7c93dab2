/*
 * Looks up localized strings in the library's Resources class by key, turning each dot in a key
 * into an underscore before the lookup. The assembly and culture passed to the constructor are not
 * kept, so every instance reads the same resources. If the lookup throws, the key as built is
 * returned instead of a translation.
 */
using System;
using System.Reflection;
using System.Resources;
using DRADEVIO.bt.psa.v4.Library.My.Resources;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    // ************************************************ 
    // * リソース管理クラス
    // ************************************************ 
    class ResourceLoader
    {
        private const string RESOURCE_NAME = "Resource";
        private const string ROOT_NAME_SPACE = "DRADEVIO.bt.psa.v2";

        // ************************************************ 
        // * Constructor
        // ************************************************ 
        internal ResourceLoader(Assembly asm, string cultureName)
        {
        }

        internal string GetString(string id)
        {
            try
            {
                // Example: id "Form.Label" is looked up as "Form_Label".
                return Resources.ResourceManager.GetString(getNormalizedNamespace(id));
            }
            catch (Exception)
            {
                return id;
            }
        }

        internal string GetString(string id, string defStr)
        {
            string strRet;

            // A non-empty defStr wins and no lookup is made; only an empty defStr sends the id to
            // the resources.
            if (defStr.Length == 0)
            {
                try
                {
                    strRet = Resources.ResourceManager.GetString(getNormalizedNamespace(id));
                }
                catch (Exception)
                {
                    strRet = id;
                }
            }
            else
            {
                strRet = defStr;
            }

            return strRet;
        }

        // ************************************************ 
        // * 文字列を取得
        // ************************************************ 
        internal string GetString(string strNamespace, int intNumber)
        {
            try
            {
                // The number is zero-padded to five digits: namespace "Msg.Err" with 12 becomes
                // "Msg.Err.00012", which is looked up as "Msg_Err_00012".
                return Resources.ResourceManager.GetString(getNormalizedNamespace(strNamespace + "." + intNumber.ToString().PadLeft(5, '0')));
            }
            catch (Exception)
            {
                return (strNamespace + "." + intNumber.ToString().PadLeft(5, '0'));
            }
        }

        private static String getNormalizedNamespace(String target)
        {
            // A null key becomes the empty key here instead of throwing.
            if (target == null) { return ""; }
            return target.Replace(".", "_");
        }
    }
}
