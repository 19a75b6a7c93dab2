/*
 * Enumerations used inside the library: three destination send modes with fixed numbers, and the
 * outcome codes of an input check, where zero means no error.
 */
namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant
{
    class FFixed
    {
        #region 定数値,列挙

        /// <summary>
        /// The explicit numbers keep each mode's value fixed whatever the member order.
        /// </summary>
        internal enum EAbbrSendMode
        {
            /// <summary>
            /// Eメール
            /// </summary>
            EMAIL = 0,
            /// <summary>
            /// Fax
            /// </summary>
            FAX = 1,
            /// <summary>
            /// Ifax
            /// </summary>
            IFAX = 2
        }

        /// <summary>
        /// Only NONE is numbered, so the rest count up from it: NECESSARY is 1 and IP_FORMAT is 9.
        /// </summary>
        internal enum EChkErrorCode
        {
            /// <summary>正常）</summary>
            NONE = 0,
            /// <summary>必須エラー</summary>
            NECESSARY,
            /// <summary>文字数超過</summary>
            MAX_LENGTH,
            /// <summary>仕様文字エラー（半角英数字）</summary>
            ALPHABET_OR_NUM,
            /// <summary>仕様文字エラー（ASCII）</summary>
            ASCII,
            /// <summary>仕様文字エラー（\０））</summary>
            YEN_ZERO,
            /// <summary>入力禁止エラー）</summary>
            PROHIBITION,
            /// <summary>内容エラー（数値以外））</summary>
            NUMERIC,
            /// <summary>内容エラー（範囲外））</summary>
            RANGE,
            /// <summary>内容エラー（IP形式値エラー））</summary>
            IP_FORMAT,
        }

        #endregion
    }
}
