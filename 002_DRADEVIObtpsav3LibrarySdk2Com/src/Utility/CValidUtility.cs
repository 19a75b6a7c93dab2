/*
 * Checks a v4 track-authentication password. Null or empty is accepted, anything longer than eight
 * characters is rejected, and otherwise every character must belong to a fixed ASCII set tested by
 * an anchored regular expression.
 */
using System;
using System.Text.RegularExpressions;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// 妥当性チェック用ユーティリティ
    /// </summary>
    public class CValidUtility
    {
        /// <summary>
        /// v4仕様 トラック認証パスワードの妥当性チェック
        /// </summary>
        /// <param name="strPassword">パスワード</param>
        /// <returns></returns>
        public static bool IsV4TrackPassword(String strPassword)
        {
            if ((strPassword == null) || (strPassword.Length == 0))
            {
                // Null or empty input returns true, so an absent password passes this check.
                return true;
            }

            /* 文字列長チェック */
            if (strPassword.Length > 8)
            {
                return false;
            }

            /* 文字列の妥当性チェック */
            if (!isPatternFormat(strPassword, "[0-9a-zA-Z!#$%&'()*,\\-./:;<=>?@\\[\\\\\\]^_`{|}~]*"))
            {
                // The allowed set is digits, ASCII letters and the listed symbols, which leaves
                // out space, double quote and plus. For example, "ab+1" fails here while "ab#1"
                // passes.
                return false;
            }

            return true;
        }

        /// <summary>
        /// 引数に指定したパターン通りの形式かどうか
        /// </summary>
        private static bool isPatternFormat(string strValue, string strPattern)
        {
            // Wrapping the pattern in ^ and $ means the whole string must match, not only part of
            // it.
            return Regex.Match(strValue, "^" + strPattern + "$").Success;
        }
    }
}
