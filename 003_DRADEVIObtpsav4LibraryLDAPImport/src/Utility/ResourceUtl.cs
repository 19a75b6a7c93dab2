/*
 * Builds a field label that ends in a colon, and marks required fields with an asterisk placed
 * just before that colon.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    // ************************************************ 
    // * リソース操作クラス
    // ************************************************ 
    class ResourceUtl
    {
        // ************************************************ 
        // * 必須フラグを元に文字列の後に追加文字を追加する
        // ************************************************ 
        internal static string CreateNecessary(string strText, bool blnNecessary)
        {
            // An empty label is returned unchanged, with no colon or asterisk added.
            if (strText != "")
            {
                if (blnNecessary)
                {
                    if (strText.LastIndexOf(':') == (strText.Length - 1))
                    {
                        // A required label that already ends in a colon gets the asterisk in front
                        // of it: "Name:" becomes "Name*:".
                        strText = strText.Insert(strText.Length - 1, "*");
                    }
                    else
                    {
                        // A required label without a trailing colon gets both: "Name" becomes
                        // "Name*:".
                        strText += "*:";
                    }
                }
                else if (strText.LastIndexOf(':') != (strText.Length - 1))
                {
                    // An optional label only gains a colon when it lacks one: "Name" becomes
                    // "Name:", while "Name:" stays as it is.
                    strText += ":";
                }
            }

            return strText;
        }
    }
}
