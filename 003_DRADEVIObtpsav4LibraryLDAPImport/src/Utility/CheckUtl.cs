/*
 * Validates user-entered text for the library's screens: IP addresses, passwords, numbers and
 * general strings. Each check returns true or false and reports the reason through a ref
 * EChkErrorCode. Lengths are counted by cntStrLen as a display width taken from the UTF-8 bytes,
 * not as characters: one- and two-byte characters count 1, most three-byte ones 2. chkIPAddress
 * builds on the range overload of chkNumeric.
 */
using System;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using static DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.FFixed;

namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Utility
{
    /// <summary>
    /// ライブラリ内処理用のチェック機能
    /// </summary>
    class CheckUtl
    {

        //---------------------------
        // IPアドレスのチェック
        //---------------------------
        internal static bool chkIPAddress(string strCheckValue,ref EChkErrorCode enmErrorCode)
        {
            string[] IpSplit;

            // 未入力時
            if (strCheckValue == "" )
            { 
                enmErrorCode = EChkErrorCode.NECESSARY;
                return false;
 
            }

            IpSplit = strCheckValue.Split('.');
            // Split must yield exactly four parts; "1.2.3" gives three (upper bound 2) and
            // "1.2.3.4.5" gives five, both IP_FORMAT.
            if (IpSplit.GetUpperBound(0) != 3)
            {
                enmErrorCode = EChkErrorCode.IP_FORMAT;
                return false;
                
            }
            else
            {
                
                //４つの値のチェック
                for (int i = 0; i <= 3; i++) 
                {
                    // Each part must be 1 to 3 digits in 0-255; whatever code chkNumeric reported
                    // is replaced by IP_FORMAT, so the caller sees one code for any malformed
                    // part.
                    if (!chkNumeric(IpSplit[i], true, 3, 0, 255, ref enmErrorCode))
                    {
                        enmErrorCode = EChkErrorCode.IP_FORMAT;
                        return false;
                    }

                    if (IpSplit[i].Length > 1 && IpSplit[i].Substring(0, 1) == "0")
                    {
                        enmErrorCode = EChkErrorCode.IP_FORMAT;
                        return false;
                    }
                }
            }

            enmErrorCode = EChkErrorCode.NONE;
            return true;

        }

        //---------------------------
        // パスワードのチェック
        //---------------------------
        internal static bool chkPassword(string strCheckValue,ref EChkErrorCode enmErrorCode)
        {
            //半角空白、"、+の場合はエラー

            // 未入力時
            if (strCheckValue == "")
            {
                // An empty password is accepted.
                enmErrorCode = EChkErrorCode.NONE;
                return true;
            }

            //----------
            // ￥0の場合
            if (strCheckValue == @"\0" && strCheckValue != "")
            {
                // Matches only when the whole value is the two characters backslash and zero; a
                // longer value that contains them is not caught here.
                enmErrorCode = EChkErrorCode.YEN_ZERO;
                return false;
            }

            // A space, double quote or plus anywhere in the value gives PROHIBITION; all other
            // characters are accepted.
            if (strCheckValue.IndexOf(' ') > -1 || strCheckValue.IndexOf('"') > -1 || strCheckValue.IndexOf('+') > -1)
            {
                enmErrorCode = EChkErrorCode.PROHIBITION;
                return false;
            }

            enmErrorCode = EChkErrorCode.NONE;
            return true;
        }

        //---------------------------
        // 数値のチェック
        //---------------------------
        internal static bool chkNumeric(string strCheckValue, bool blnNecessary, int intMaxLength, ref EChkErrorCode enmErrorCode)
        {
            // 未入力時
            if (blnNecessary && strCheckValue == "")
            {
                enmErrorCode = EChkErrorCode.NECESSARY;
                return false;
            }

            // An empty value that is not required passes without assigning enmErrorCode, so the
            // caller's earlier value stays.
            if (strCheckValue == "")
            {
                return true;
            }

            // 桁数チェック
            if (intMaxLength < cntStrLen(Encoding.UTF8.GetBytes(strCheckValue)))
            {
                // The limit is compared with the cntStrLen width, so a maximum of 3 allows three
                // ASCII digits; length is tested before content, so "1234" with a maximum of 3
                // reports MAX_LENGTH, not NUMERIC.
                enmErrorCode = EChkErrorCode.MAX_LENGTH;
                return false;
            }

            // 数値チェック
            if (!Regex.IsMatch(strCheckValue, @"^[0-9]+$"))
            {
                // Only ASCII 0-9 match; signs, spaces and full-width digits give NUMERIC.
                enmErrorCode = EChkErrorCode.NUMERIC;
                return false;
            }
            enmErrorCode = EChkErrorCode.NONE;
            return true;
        }

        /// <summary>
        /// Runs the plain numeric check first, then compares the parsed value with the inclusive
        /// range; for example "256" with 0-255 gives RANGE.
        /// </summary>
        internal static bool chkNumeric(string strCheckValue, bool blnNecessary, int intMaxLength, int intMinValue, int intMaxValue, ref EChkErrorCode enmErrorCode)
        {
            // 数値チェック
            if (!chkNumeric(strCheckValue, blnNecessary, intMaxLength, ref enmErrorCode))
            {
                return false;
            }

            // 最大値、最小値チェック
            if ((intMinValue > Convert.ToInt32(strCheckValue)) || (Convert.ToInt32(strCheckValue) > intMaxValue))
            {
                enmErrorCode = EChkErrorCode.RANGE;
                return false;
            }

            enmErrorCode = EChkErrorCode.NONE;
            return true;
        }


        //---------------------------
        // 文字列のチェック
        //---------------------------
        internal static bool chkString(string strCheckValue, bool blnNecessary, int intMaxLength, bool blnAscii, bool blnAlphabetOrNum, bool blnAlphabetOrNumSpaceOK, ref EChkErrorCode enmErrorCode)
        {
            // 未入力時
            if (blnNecessary && strCheckValue == "")
            {
                enmErrorCode = EChkErrorCode.NECESSARY;
                return false;
            }

            if (strCheckValue == "")
            {
                return true;
            }

            // 桁数チェック
            if (intMaxLength < cntStrLen(Encoding.UTF8.GetBytes(strCheckValue)))
            {
                enmErrorCode = EChkErrorCode.MAX_LENGTH;
                return false;
            }

            // ASCII コードの文字のみチェック
            if (blnAlphabetOrNum)
            {
                // When the alphanumeric option is set, the ASCII option is not tested separately,
                // since alphanumeric bytes are all ASCII.
                if (!IsAlphabetOrNumerical(strCheckValue, blnAlphabetOrNumSpaceOK))
                {
                    enmErrorCode = EChkErrorCode.ALPHABET_OR_NUM;
                    return false;
                }
            }
            else if (blnAscii && !IsAscii(strCheckValue))
            {
                enmErrorCode = EChkErrorCode.ASCII;
                return false;
            }

            enmErrorCode = EChkErrorCode.NONE;
            return true;
        }


        //---------------------------
        // 文字列の長さを取得する
        //---------------------------
        static int cntStrLen(byte[] byt)
        {
            int iPos;
            int max;
            int iCnt = 0;

            try
            {
                // For an empty array the upper bound is -1 and the width is 0.
                max = byt.GetUpperBound(0);
                if (max < 0)
                {
                    return iCnt;
                }
                iPos = 0;
                while (iPos <= max)
                {
                    // The lead byte of each UTF-8 sequence gives its length, and the loop then
                    // jumps past the whole sequence.
                    if (0 <= byt[iPos] && byt[iPos] <= 0b_0111_1111) //8ビット文字コードの第1バイトが次のとき文字長1byte 
                    {
                        iCnt += cntCharLen(1, iPos, byt);
                        iPos += 1;
                    }
                    else if (0b_1100_0000 <= byt[iPos] && byt[iPos] <= 0b_1101_1111) //8ビット文字コードの第1バイトが次のとき文字長2byte 
                    {
                        iCnt += cntCharLen(2, iPos, byt);
                        iPos += 2;
                    }
                    else if (0b_1110_0000 <= byt[iPos] && byt[iPos] <= 0b_1110_1111) //8ビット文字コードの第1バイトが次のとき文字長3byte 
                    {
                        iCnt += cntCharLen(3, iPos, byt);
                        iPos += 3;
                    }
                    else if (0b_1111_0000 <= byt[iPos] && byt[iPos] <= 0b_1111_0111) //8ビット文字コードの第1バイトが次のとき文字長4byte 
                    {
                        // Four-byte sequences, characters outside the Basic Multilingual Plane,
                        // count 2 without calling cntCharLen.
                        iCnt += 2; //文字の長さ
                        iPos += 4;
                    }
                    else
                    {
                        // A byte matching no lead pattern counts 1 and advances by one byte.
                        iCnt += 1;
                        iPos += 1;
                    }
                }



            }
            catch (Exception)
            { 
            }

            // If reading past the end throws, the empty catch keeps the width counted so far.
            return iCnt;

        }

        //---------------------------
        // 文字の長さを取得する
        //---------------------------
        static int cntCharLen(int iLen, int iPos, byte[] byt)
        {
            int iCode = 0;
            int iRet = 0;
            for (int i = 0; i < iLen; i++)
            {
                // Joins the sequence's bytes big-endian into one integer; "×" is C3 97 in UTF-8
                // and gives 0xC397, the value tested for it below.
                iCode = 256 * iCode + byt[iPos + i];
            }

            // The listed two-byte symbols and the half-width katakana ranges count 1; among
            // three-byte characters only that half-width katakana escapes the width of 2 given
            // below.
            if (
                iCode == 0b_1100_0010_1011_0100 //´
                || iCode == 0b_1100_0010_1010_1000 //¨
                || iCode == 0b_1100_0010_1011_0001 //±
                || iCode == 0b_1100_0011_1001_0111 //×
                || iCode == 0b_1100_0011_1011_0111 //÷
                || iCode == 0b_1100_0010_1011_0000 //°
                || iCode == 0b_1100_0010_1010_0111 //§
                || iCode == 0b_1100_0010_1011_0110 //¶
                || (0b_1110_1111_1011_1101_1010_0001 <= iCode && iCode <= 0b_1110_1111_1011_1101_1011_1111) //半角カナ
                || (0b_1110_1111_1011_1110_1000_0000 <= iCode && iCode <= 0b_1110_1111_1011_1110_1001_1111) //半角カナ
              )
            {
                iRet = 1;
            }
            else
            {

                if (iLen == 1 || iLen == 2)
                {
                    iRet = 1;
                }
                else if (iLen == 3)
                {
                    // Other three-byte characters, such as "あ" (E3 81 82), count 2, so "aあ" has a
                    // width of 3.
                    iRet = 2;
                }
            }
            return iRet;
        }

        //---------------------------
        // 半角文字の確認
        //---------------------------
        static bool IsAscii(string strCheckValue)
        {

            int intHeader;
            byte[] sByte;
            bool bRet = true;

            sByte = Encoding.UTF8.GetBytes(strCheckValue);

            for (intHeader = 0; intHeader < sByte.Length; intHeader++)
            {
                // Every non-ASCII character encodes to bytes of 0x80 or more, so one such byte
                // fails the whole string; an empty string passes.
                if (sByte[intHeader] < 0 || sByte[intHeader] > 0b_0111_1111)
                {
                //半角文字以外
                    bRet = false;
                    break;
                }
            }

            sByte = null;
            return bRet;
        }

        //---------------------------
        // 半角英数字の確認
        //---------------------------
        static bool IsAlphabetOrNumerical(string strCheckValue, bool bInSpace)
        {

            int intHeader;
            byte[] sByte;
            bool bRet = true;
            byte bSpaceOk;
            if (bInSpace)
            {
                // With spaces allowed the lower bound drops to 0x20; bytes 0x21-0x2F are still
                // rejected by the next clause.
                bSpaceOk = 0b_0010_0000;
            }
            else
            {
                // Without spaces the bound is '0' (0x30), so every byte below the digits is
                // rejected.
                bSpaceOk = 0b_0011_0000;
            }

            sByte = Encoding.UTF8.GetBytes(strCheckValue);

            for (intHeader = 0; intHeader < sByte.Length; intHeader++)
            {
                // Accepted bytes are 0-9, A-Z, a-z and, optionally, space; for example "ab 12"
                // passes only when spaces are allowed, and "a-b" never passes.
                if (sByte[intHeader] < bSpaceOk ||
                    (sByte[intHeader] > bSpaceOk && sByte[intHeader] < 0b_0011_0000) || //0の手前ならNG
                    (sByte[intHeader] > 0b_0011_1001 && sByte[intHeader] < 0b_0100_0001) || //9の次でAの手前ならNG
                    (sByte[intHeader] > 0b_0101_1010 && sByte[intHeader] < 0b_0110_0001) || //Zの次でaの手前ならNG
                    sByte[intHeader] > 0b_0111_1010 //zより大きくてもNG
                )
                {
                //半角英数字以外
                    bRet = false;
                    break;
                }
            }

            sByte = null;
            return bRet;
        }


    }
}
