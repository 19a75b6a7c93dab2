/*
 * Looks up localized message strings in the assembly's generated resources, first in the current
 * UI culture and then in English. When neither gives a non-blank text, it returns an underscore
 * plus the key. Before lookup, dots in the key are replaced by underscores, so a message ID is
 * prefixed with the message namespace and the whole key is then flattened.
 */
using System;
using System.Globalization;
using System.Resources;
using System.Text;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    /// <summary>
    /// リソース操作用のユーティリティクラス
    /// </summary>
    public class CResourceUtility
    {
        private static ResourceManager myResourceManager
            = new ResourceManager("Resource", System.Reflection.Assembly.GetExecutingAssembly());
        /// <summary>
        /// Captured once when the class is first used, so a later change of CurrentUICulture is not
        /// picked up.
        /// </summary>
        private static CultureInfo myCultureInfo = new CultureInfo(CultureInfo.CurrentUICulture.Name);
        private static CultureInfo myCultureInfoDefault = new CultureInfo("en");
        private const string DEFAULT_NAMESPACE 
            = "DRADEVIO.bt.psa.v3.Library.Sdk2Com.Message.";

        /// <summary>
        /// メッセージ取得
        /// </summary>
        /// <param name="_MessageId"></param>
        /// <returns></returns>
        public static string GetResourceMessage(string _MessageId)
        {
            return GetResource(DEFAULT_NAMESPACE + _MessageId);
        }

        /// <summary>
        /// Starts false; while it is true, the current-culture lookup is skipped and only English
        /// is tried.
        /// </summary>
        private static bool myDefault;

        /// <summary>
        /// リソースデータからメッセージを取得する
        /// 見つからない場合は、”_”＋リソースコードを返す.
        /// </summary>
        /// <param name="strResourceCode">Resourceキー</param>
        /// <returns>メッセージ文字列</returns>
        public static string GetResource(string strResourceCode)
        {
            string _Result;
            if (!(myDefault))
            {
                // GetResourceTran looks up the message in the culture it is given.
                _Result = GetResourceTran(myCultureInfo, strResourceCode);
                // An empty or missing string in the UI culture falls back to the English lookup.
                if (string.IsNullOrEmpty(_Result))
                {
                    _Result = GetResourceTran(myCultureInfoDefault, strResourceCode);
                }
            }
            else
            {
                _Result = GetResourceTran(myCultureInfoDefault, strResourceCode);
            }
            //nullが戻り値で返ってきた場合には、”_”＋リソースコードを戻り値にします。
            if (string.IsNullOrEmpty(_Result) || "".Equals(_Result.Trim()))
            {
                return "_" + strResourceCode;
            }
            else
            {
                return _Result;
            }
        }

        private static string GetResourceTran(CultureInfo objCultureInfo, string strResourceCode)
        {
            try
            {
                return DRADEVIO.bt.psa.v3.Library.Sdk2Com.My.Resources.Resources.ResourceManager.GetString(getNormalizedNamespace(strResourceCode), objCultureInfo);
            }
            catch (Exception)
            {
                // On an exception the key itself comes back; it is non-blank, so GetResource
                // returns the raw key instead of the underscore form and the English fallback is
                // skipped.
                return strResourceCode;
            }
        }

        /// <summary>
        /// ドットをアンダースコアに置き換えます。代わりにでした
        /// </summary>
        /// <param name="target">置き換える対象文字列</param>
        /// <returns>置き換えられた文字列</returns>
        private static string getNormalizedNamespace(string target)
        {
            // A null key maps to an empty key.
            if (target == null) 
            {
                return "";
            }

            return target.Replace('.', '_');
        }
    }
}
