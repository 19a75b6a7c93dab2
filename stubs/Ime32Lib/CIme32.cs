// Stand-in for DRADEVIO.bt.psa.v2.Library.Ime32Lib.CIme32, which asks the Windows IME for the
// reading (furigana) of a text. There is no IME here: the reading of kana is the text in
// hiragana, and any other character (kanji included) is its own reading.
using System;
using System.Text;

namespace DRADEVIO.bt.psa.v2.Library.Ime32Lib
{
    public class CIme32
    {
        public string GetFurigana(IntPtr hWnd, string strText)
        {
            StringBuilder sb = new StringBuilder(strText ?? "");
            for (int i = 0; i < sb.Length; i++)
            {
                // Katakana ァ..ヶ map onto hiragana ぁ..ゖ.
                if (sb[i] >= '\u30A1' && sb[i] <= '\u30F6') sb[i] = (char)(sb[i] - 0x60);
            }
            return sb.ToString();
        }
    }
}
