/*
 * Static helpers shared by the loggers: header format strings for the user log, local-time stamps
 * used in folder names, a log file name built from a function name and a normalized device
 * address, and fixed-width column formatting. The column padders measure width in bytes of the
 * system default encoding rather than in characters, so multibyte text takes more columns.
 */
using System;
using System.Text;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    /// <summary>
    ///     ログライブラリのユーティリティメソッドの集合体
    /// </summary>
    public class CLogUtility
    {
        //Userログファイルユーザー情報ヘッダ
        public static string LOG_HEADER_RESOURCE_USER = "#User name = {0}";
        //Userログファイルメッセージヘッダ
        public static string LOG_HEADER_RESOURCE_MSG = "#Process name = {0}";
        //User名ログファイル登録名ヘッダ
        public static string LOG_HEADER_REGISTNAME = "#Registered Name = {0}";
        //User名ログファイルHostアドレスヘッダ
        public static string LOG_HEADER_HOSTADDRESS = "#Host Address = {0}";

        /// <summary>
        ///     テストファイル名作成用のタイムスタンプを作る
        /// </summary>
        /// <returns></returns>
        public static string GetTimeStamp()
        {
            // DateTime.Now is read once, so every part comes from the same instant; month 3, day 5
            // at 9:07:03 gives the year followed by 0305090703.
            DateTime ndt = System.DateTime.Now;
            string tmpResult;
            tmpResult = ndt.Year.ToString()
            + ndt.Month.ToString().PadLeft(2, '0')
            + ndt.Day.ToString().PadLeft(2, '0')
            + ndt.Hour.ToString().PadLeft(2, '0')
            + ndt.Minute.ToString().PadLeft(2, '0')
            + ndt.Second.ToString().PadLeft(2, '0');
            return tmpResult;
        }

        public static String GetDateString()
        {
            DateTime ndt = System.DateTime.Now;
            // The date-only form of the same stamp, yyyyMMdd; CFileLogger uses it to name its
            // per-day debug folder.
            return ndt.Year.ToString()
             + ndt.Month.ToString().PadLeft(2, '0')
             + ndt.Day.ToString().PadLeft(2, '0');
        }

        /// <summary>
        ///     ログファイル名を作成する
        /// </summary>
        /// <param name="hostAddress">機器IPアドレス</param>
        /// <param name="functionName">ファンクション名</param>
        /// <returns></returns>
        public static string GetLogfileName(string hostAddress, string functionName)
        {
            return string.Format("{0}_{1}.log", functionName, hostAddressNormalFormat(hostAddress));
        }

        /// <summary>
        /// 機器IPアドレスをフォーマット変更します。
        /// IPV4の場合：数字を３桁に合わせて、0でPadLeftします。
        /// IPV6の場合：先頭がコロンから始まるため、振る舞いは数字で始まるようにします
        /// </summary>
        /// <param name="hostAddress">入力IPアドレス</param>
        /// <returns>フォーマット後の機器IPアドレス</returns>
        private static string hostAddressNormalFormat(string hostAddress)
        {
            if (hostAddress.IndexOf('.') > -1)
            {
                string[] tmpaddress = hostAddress.Split('.');

                for (int i = 0; i < tmpaddress.Length; i++)
                {
                    // 3桁まで0埋め
                    tmpaddress[i] = tmpaddress[i].PadLeft(3, '0');
                }
                return string.Join("_", tmpaddress).Replace(":", "_");
            }
            else if (hostAddress.IndexOf(':') > -1)
            {
                return hostAddress.Replace(":", "_");
            }

            // A name with neither dots nor colons, such as a host name, is returned unchanged.
            return hostAddress;
        }

        /// <summary>
        /// ログファイル用の書式にして返す（パディング込み）
        /// </summary>
        /// <param name="value0"></param>
        /// <param name="value1"></param>
        /// <param name="value2"></param>
        /// <param name="value3"></param>
        /// <returns></returns>
        public static string LogFormat(object value0, object value1, object value2,
            object value3)
        {
            StringBuilder buf = new StringBuilder();
            // Column widths are 32, 20, 20 and 20, with the first value left-aligned and the rest
            // right-aligned; a value already wider than its column is kept whole, so later columns
            // shift right.
            buf.Append(MyPadRight(value0, 32));
            buf.Append(MyPadLeft(value1,20));
            buf.Append(MyPadLeft(value2, 20));
            buf.Append(MyPadLeft(value3, 20));
            return buf.ToString();
        }

        /// <summary>
        /// ログファイル用の書式にして返す（パディング込み）
        /// </summary>
        /// <param name="value0"></param>
        /// <param name="value1"></param>
        /// <param name="value2"></param>
        /// <returns></returns>
        public static string LogFormat(object value0, object value1, object value2)
        {
            StringBuilder buf = new StringBuilder();
            buf.Append(MyPadRight(value0, 32));
            buf.Append(MyPadLeft(value1, 20));
            buf.Append(MyPadLeft(value2, 20));
            return buf.ToString();
        }

        /// <summary>
        /// パディングを独自に実装(VBの時の動作に合わせました)
        /// </summary>
        /// <param name="value"></param>
        /// <param name="keta"></param>
        /// <returns></returns>
        private static string MyPadRight(object value, int keta)
        {
            string _value = Convert.ToString(value);
            // A character that takes two bytes in the default encoding fills two columns, so three
            // such characters get 32 − 6 = 26 trailing spaces.
            int byteLength = Encoding.Default.GetByteCount(_value);
            // A negative difference makes the loop run zero times, so the value is never
            // truncated.
            int plusKeta = keta - byteLength;

            StringBuilder buf = new StringBuilder();
            buf.Append(_value);
            for (int i = 0; i < plusKeta; i++)
            {
                buf.Append(' ');
            }
            return buf.ToString();
        }

        /// <summary>
        /// パディングを独自に実装(VBの時の動作に合わせました)
        /// </summary>
        /// <param name="value"></param>
        /// <param name="keta"></param>
        /// <returns></returns>
        private static string MyPadLeft(object value, int keta)
        {
            // Same byte-based width as MyPadRight, with the spaces placed before the value.
            string _value = Convert.ToString(value);
            int byteLength = Encoding.Default.GetByteCount(_value);
            int plusKeta = keta - byteLength;

            StringBuilder buf = new StringBuilder();
            for (int i = 0; i < plusKeta; i++)
            {
                buf.Append(' ');
            }
            buf.Append(_value);
            return buf.ToString();
        }

    }
}
