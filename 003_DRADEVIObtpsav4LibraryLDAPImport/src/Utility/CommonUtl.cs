/*
 * Maps a name to a coarse group label used as a search key. GetSearchKey takes the first character
 * of the name, or in Japanese mode of its reading from CIme32.GetFurigana, and returns a fixed
 * string: Latin letters fall into phone-keypad style groups such as "Abc" and "Pqrs", hiragana
 * into their kana row such as "Ka" or "Ya", and anything else into "Other". Every failure path,
 * exceptions included, also returns "Other", so callers only ever get one of these labels.
 */
using System;
using DRADEVIO.bt.psa.v2.Library.Ime32Lib;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    class CommonUtl
    {
        /// <summary>
        /// 検索キー生成メソッド
        /// </summary>
        /// <param name="handle">ハンドル</param>
        /// <param name="strName">検索キー生成元文字列</param>
        /// <returns>検索キー</returns>
        internal static string GetSearchKey(IntPtr handle, string strName, bool isJapan)
        {
            try
            {
                // The Japanese grouping needs both the caller's flag and a Japanese current
                // culture as judged by Culture.IsJapan; otherwise the name itself is grouped by
                // its first Latin letter.
                if (isJapan && Culture.IsJapan())
                {
                    // handle is passed unchanged to CIme32.GetFurigana.
                    return getSearchKeyJapan(handle, strName);
                }
                else
                {
                    // Used for non-Japanese cultures or when the caller turns Japanese grouping
                    // off; this path needs no handle.
                    return getSearchKeyOther(strName);
                }
            }
            catch (Exception)
            {
                // A last fallback; both helpers already catch their own exceptions and return
                // "Other".
                return "Other";
            }
        }

        /// <summary>
        /// 日本語表記の検索キー生成
        /// </summary>
        /// <param name="handle">ハンドル</param>
        /// <param name="strName">検索キー生成元文字列</param>
        /// <returns>検索キー</returns>
        private static string getSearchKeyJapan(IntPtr handle, string strName)
        {
            try
            {
                // The group comes from the reading returned here, not from strName, so a name
                // written in kanji is filed by how it is read.
                string kana = new CIme32().GetFurigana(handle, strName);

                // An empty reading gives no first character to group by and returns "Other".
                if (kana != "")
                {
                    // Only the first UTF-16 unit is compared, so a reading that starts with a
                    // surrogate pair falls to "Other".
                    switch (kana.Substring(0, 1))
                    {
                        // Latin letters use keypad-style groups of three, with four letters in
                        // Pqrs and Wxyz; ASCII and full-width forms in both cases are listed, so
                        // "ｍ" and "M" both give "Mno".
                        case "A":
                        case "B":
                        case "C":
                        case "a":
                        case "b":
                        case "c":
                        case "Ａ":
                        case "Ｂ":
                        case "Ｃ":
                        case "ａ":
                        case "ｂ":
                        case "ｃ":
                            return "Abc";
                        case "D":
                        case "E":
                        case "F":
                        case "d":
                        case "e":
                        case "f":
                        case "Ｄ":
                        case "Ｅ":
                        case "Ｆ":
                        case "ｄ":
                        case "ｅ":
                        case "ｆ":
                            return "Def";
                        case "G":
                        case "H":
                        case "I":
                        case "g":
                        case "h":
                        case "i":
                        case "Ｇ":
                        case "Ｈ":
                        case "Ｉ":
                        case "ｇ":
                        case "ｈ":
                        case "ｉ":
                            return "Ghi";
                        case "J":
                        case "K":
                        case "L":
                        case "j":
                        case "k":
                        case "l":
                        case "Ｊ":
                        case "Ｋ":
                        case "Ｌ":
                        case "ｊ":
                        case "ｋ":
                        case "ｌ":
                            return "Jkl";
                        case "M":
                        case "N":
                        case "O":
                        case "m":
                        case "n":
                        case "o":
                        case "Ｍ":
                        case "Ｎ":
                        case "Ｏ":
                        case "ｍ":
                        case "ｎ":
                        case "ｏ":
                            return "Mno";
                        case "P":
                        case "Q":
                        case "R":
                        case "S":
                        case "p":
                        case "q":
                        case "r":
                        case "s":
                        case "Ｐ":
                        case "Ｑ":
                        case "Ｒ":
                        case "Ｓ":
                        case "ｐ":
                        case "ｑ":
                        case "ｒ":
                        case "ｓ":
                            return "Pqrs";
                        case "T":
                        case "U":
                        case "V":
                        case "t":
                        case "u":
                        case "v":
                        case "Ｔ":
                        case "Ｕ":
                        case "Ｖ":
                        case "ｔ":
                        case "ｕ":
                        case "ｖ":
                            return "Tuv";
                        case "W":
                        case "X":
                        case "Y":
                        case "Z":
                        case "w":
                        case "x":
                        case "y":
                        case "z":
                        case "Ｗ":
                        case "Ｘ":
                        case "Ｙ":
                        case "Ｚ":
                        case "ｗ":
                        case "ｘ":
                        case "ｙ":
                        case "ｚ":
                            return "Wxyz";
                        // Hiragana are grouped by kana row; small kana and voiced or semi-voiced
                        // forms go with their base row, so "ぁ" gives "Aa", "が" gives "Ka" and "ぱ"
                        // gives "Ha".
                        case "ぁ":
                        case "あ":
                        case "ぃ":
                        case "い":
                        case "ぅ":
                        case "う":
                        case "ぇ":
                        case "え":
                        case "ぉ":
                        case "お":
                            return "Aa";
                        case "か":
                        case "が":
                        case "き":
                        case "ぎ":
                        case "く":
                        case "ぐ":
                        case "け":
                        case "げ":
                        case "こ":
                        case "ご":
                            return "Ka";
                        case "さ":
                        case "ざ":
                        case "し":
                        case "じ":
                        case "す":
                        case "ず":
                        case "せ":
                        case "ぜ":
                        case "そ":
                        case "ぞ":
                            return "Sa";
                        case "た":
                        case "だ":
                        case "ち":
                        case "ぢ":
                        // The small "っ" is filed with the Ta row.
                        case "っ":
                        case "つ":
                        case "づ":
                        case "て":
                        case "で":
                        case "と":
                        case "ど":
                            return "Ta";
                        case "な":
                        case "に":
                        case "ぬ":
                        case "ね":
                        case "の":
                            return "Na";
                        case "は":
                        case "ば":
                        case "ぱ":
                        case "ひ":
                        case "び":
                        case "ぴ":
                        case "ふ":
                        case "ぶ":
                        case "ぷ":
                        case "へ":
                        case "べ":
                        case "ぺ":
                        case "ほ":
                        case "ぼ":
                        case "ぽ":
                            return "Ha";
                        case "ま":
                        case "み":
                        case "む":
                        case "め":
                        case "も":
                            return "Ma";
                        // Small ya, yu and yo belong to the Ya row.
                        case "ゃ":
                        case "や":
                        case "ゅ":
                        case "ゆ":
                        case "ょ":
                        case "よ":
                            return "Ya";
                        // The Ra and Wa rows share one label, and "ん", "ゎ", "ゐ", "ゑ" and "を" are
                        // filed with them.
                        case "ら":
                        case "り":
                        case "る":
                        case "れ":
                        case "ろ":
                        case "ゎ":
                        case "わ":
                        case "ゐ":
                        case "ゑ":
                        case "を":
                        case "ん":
                            return "RaWa";
                        // Katakana, digits, symbols and any character not listed, such as "ゔ",
                        // fall to "Other"; a reading returned in katakana is therefore not
                        // grouped.
                        default:
                            return "Other";
                    }
                }
                else
                {
                    return "Other";
                }
            }
            catch (Exception)
            {
                return "Other";
            }
        }


        /// <summary>
        /// その他の言語の検索キー生成
        /// </summary>
        /// <param name="strName">検索キー生成元文字列</param>
        /// <returns>検索キー</returns>
        private static string getSearchKeyOther(string strName)
        {
            try
            {
                // A null name passes this test, throws in Substring and is returned as "Other" by
                // the catch.
                if (strName != "")
                {
                    switch (strName.Substring(0, 1))
                    {
                        // Only ASCII letters are recognised here; full-width letters and accented
                        // letters such as "É" give "Other". For example, "Smith" gives "Pqrs".
                        case "A":
                        case "B":
                        case "C":
                        case "a":
                        case "b":
                        case "c":
                            return "Abc";
                        case "D":
                        case "E":
                        case "F":
                        case "d":
                        case "e":
                        case "f":
                            return "Def";
                        case "G":
                        case "H":
                        case "I":
                        case "g":
                        case "h":
                        case "i":
                            return "Ghi";
                        case "J":
                        case "K":
                        case "L":
                        case "j":
                        case "k":
                        case "l":
                            return "Jkl";
                        case "M":
                        case "N":
                        case "O":
                        case "m":
                        case "n":
                        case "o":
                            return "Mno";
                        case "P":
                        case "Q":
                        case "R":
                        case "S":
                        case "p":
                        case "q":
                        case "r":
                        case "s":
                            return "Pqrs";
                        case "T":
                        case "U":
                        case "V":
                        case "t":
                        case "u":
                        case "v":
                            return "Tuv";
                        case "W":
                        case "X":
                        case "Y":
                        case "Z":
                        case "w":
                        case "x":
                        case "y":
                        case "z":
                            return "Wxyz";
                        default:
                            return "Other";
                    }
                }
                else
                {
                    return "Other";
                }
            }
            catch (Exception)
            {
                return "Other";
            }
        }


    }
}
