/*
 * Reports whether the current culture is Japanese, meaning "ja" itself or a culture whose parent
 * is "ja", and returns false on any exception.
 */
using System;
using System.Globalization;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    public class Culture
    {
        /// <summary>
        /// 日本語カルチャの確認
        /// </summary>
        /// <returns>true -> `ja` 、false -> `ja` 以外</returns>
        public static bool IsJapan()
        {
            try
            {
                if (new System.Globalization.CultureInfo("en") == null)
                {
                    return false;
                }

                CultureInfo culture = new CultureInfo(CultureInfo.CurrentCulture.Name);

                if (culture == null)
                {
                    return false;
                }
                if (culture.Name == "ja")
                {
                    return true;
                }
                if (culture.Parent == null)
                {
                    return false;
                }
                // Region-specific cultures such as "ja-JP" match here through their parent.
                if (culture.Parent.Name == "ja")
                {
                    return true;
                }
                return false;
            }
            catch (Exception)
            {
                return false;
            }
        }
    }
}
