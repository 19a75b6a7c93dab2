/*
 * Writes comma-separated, quote-wrapped debug lines to one appended file, and dumps XML messages
 * to numbered files in a timestamped folder. The public constructor must run first: it creates the
 * log folder and a subfolder named by the current second, and opens the writer that log and Close
 * share. log flushes after every line and Close releases the writer. The remaining ILogger members
 * do nothing here.
 */
using System;
using System.IO;
using System.Text;
using System.Windows.Forms;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    /// <summary>
    /// 	Summary description for Logger.
    /// </summary>
    public class CDebugLogger : ILogger
    {
        //出力ファイル
        private StreamWriter @out = null;
        public string ClassName
        {
            get
            {
                return sClassName;
            }
            set
            {
                this.sClassName = value;
            }
        }
        //formのインスタンス名
        private string sClassName;
        //XMLログ用連番
        private Int32 SequenceNumber;

        private string LOG_DIR;

        private string xmlLogDir;

        /// <summary>
        /// Private, so callers cannot build an instance without a folder and a file name.
        /// </summary>
        private CDebugLogger()
        {
        }

        public CDebugLogger(string _LOG_DIR, string sFileName)
        {
            LOG_DIR = _LOG_DIR;
            if (!Directory.Exists(LOG_DIR))
            {
                Directory.CreateDirectory(LOG_DIR);
            }
            // GetTimeStamp gives yyyyMMddHHmmss, so two loggers created within the same second
            // share one XML folder.
            xmlLogDir = LOG_DIR + "\\" + CLogUtility.GetTimeStamp();
            if (!Directory.Exists(xmlLogDir))
            {
                Directory.CreateDirectory(xmlLogDir);
            }
            //出力先ファイル
            string path = LOG_DIR + "\\" + sFileName;
            // The second argument true appends to an existing file instead of replacing it.
            @out = new StreamWriter(path, true);
        }

        public void log(string logLevel, string sMethodName, string sLog)
        {
            StringBuilder buf = new StringBuilder();
            // Produces a line shaped as "time","level","class","method","message"; sClassName
            // stays null until ClassName is set, and concatenating null gives an empty field.
            buf.Append("\"" + DateTime.Now.ToString() + "\"");
            buf.Append(",\"" + logLevel + "\"");
            buf.Append(",\"" + sClassName + "\"");
            buf.Append(",\"" + sMethodName + "\"");
            buf.Append(",\"" + sLog + "\"");
            @out.WriteLine(buf);
            @out.Flush();
        }

        /// <summary>
        /// XmlLog
        /// </summary>
        /// <param name="sMethodName">メソッド名</param>
        /// <param name="sMessage">出力メッセージ</param>
        public void XmlLog(string sMethodName, string sMessage)
        {
            //Method Name + 連番
            SequenceNumber++;
            // The method name is padded with underscores to 40 characters and the counter to four
            // digits, so Foo with sequence 7 gives Foo, then 37 underscores, then 0007.xml.
            string path = sMethodName.PadRight(40, '_')
                + SequenceNumber.ToString().PadLeft(4, '0') + ".xml";

            //出力先ファイル
            StreamWriter sw = new StreamWriter(xmlLogDir + "\\" + path);
            sw.WriteLine(sMessage);
            sw.Close();
            return;
        }

        /// <summary>
        /// ストリームライターをクローズ
        /// </summary>
        public void Close()
        {
            try
            {
                if (@out != null)
                {
                    // The writer is set to null after closing, so a second Close does nothing.
                    @out.Close();
                    @out = null;
                }
            }
            catch (Exception)
            {
                //すでに閉じられているので何もしない
            }
        }

        #region not use
        public void UserLog(string sLog, string Level = "I")
        {
        }

        public void LogMessage(string sLog)
        {
            UserLog(sLog, "E");
        }

        public void LogHeader(String sMessage, string a, string b)
        {
        }

        public void LogFooter(String sMessage)
        {
        }

        public string FileName
        {
            get { return ""; }
        }


        public void XmlLog1(string sServiceName, string sRequest, string sResponse)
        {
            return;
        }

        public void XmlLog(string sServiceName, string sRequest, string sResponse)
        {
            return;
        }
        #endregion
    }
}
