/*
 * Keeps two kinds of output. The first is a readable user log appended to one file in the log
 * folder and opened lazily by the first UserLog or LogHeader. The second is debug output, copied
 * logs and XML dumps, written into LOG_DIR\Debug\<host>\<yyyyMMdd>. Debug output is on only when a
 * registry value parses to a number above zero. Then SequenceNumber is seeded from the highest
 * leading number among the files already in the day folder, and every debug write increments it,
 * so file names sort in write order. Close drops the user-log writer, and the next UserLog reopens
 * it in append mode.
 */
using System;
using System.IO;
using System.Text;
using Microsoft.Win32;
using System.Xml;
using System.Threading;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    /// <summary>
    ///     Summary description for Logger.
    /// </summary>
    public class CFileLogger : ILogger
    {

        private string myFileName;
        //出力ファイル
        private TextWriter @out;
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
        private string DEBUG_DIR;
        private string xmlLogDir;


        //レジストリパス
        private const string PATH_REG_KEY = @"SOFTWARE\DRADEVIO\PSDAV2";
        //レジストリキー名
        private const string KEY_NAME = "DebugLog";

        #region prop
        private string sADDRESS = string.Empty;
        /// <summary>
        /// Stays -1 when the registry value is empty; a non-numeric value makes TryParse set it to
        /// 0, and either keeps debug output off.
        /// </summary>
        private Int32 myLogLevel = -1;
        #endregion
        //XMLログを出力するか否か
        private bool myIsLogWrite = false;
        /// <summary>
        /// An unnamed Mutex owned by this instance and used only while the constructor builds
        /// xmlLogDir, so it is not shared with other logger instances.
        /// </summary>
        private Mutex mut = new Mutex();
        private CFileLogger()
        {
        }
        private string ConvHost(string _Address)
        {
            string sHost = string.Empty;
            if (_Address != null && _Address.Length > 0)
            {
                //例:IPV6(IPV6モードの場合):fa00::1234:ab4:ffe:ff77:9cb1 --> fa00__1234_ab4_ffe_ff77_9cb1
                sHost = _Address.Replace(":", "_");
                //例:IPV4(IPV4モードの場合):192.168.1.1 --> 192_168_1_1
                sHost = sHost.Replace(".", "_");
            }
            return sHost;
        }
        public CFileLogger(string _LOG_DIR, string sFileName, string sHostAddress)
        {
            sADDRESS = ConvHost(sHostAddress);
            LOG_DIR = _LOG_DIR;
            DEBUG_DIR = LOG_DIR + @"\Debug" + @"\" + sADDRESS;
            myFileName = sFileName;
            
            mut.WaitOne();
            // The yyyyMMdd day folder is fixed when the logger is built, so a logger kept across
            // midnight keeps writing into the earlier day's folder.
            xmlLogDir = DEBUG_DIR + System.Convert.ToString(Path.DirectorySeparatorChar) + CLogUtility.GetDateString();
            mut.ReleaseMutex();
            // getRegistry returns an empty string for a missing key, a missing value or a read
            // error, and that leaves debug output off.
            string regValue = getRegistry();
            if (!string.IsNullOrEmpty(regValue))
            {
                int.TryParse(regValue, out myLogLevel);
            }
            if (myLogLevel > 0)
            {
                // New names continue after the files already in the folder: an existing file
                // starting with 00012 makes the next debug file 00013.
                SequenceNumber = getStartSeqNumber(this.xmlLogDir);
                myIsLogWrite = true;
            }
        }

        private string getRegistry()
        {
            try
            {
                // The key is opened read-only; a missing key returns empty instead of throwing,
                // and any exception, such as missing access rights, also becomes an empty string.
                using (RegistryKey keyServices =
                    Registry.LocalMachine.OpenSubKey(PATH_REG_KEY, false))
                {
                    if (keyServices == null)
                    {
                        return "";
                    }

                    // Convert.ToString turns a missing value (null) into an empty string and a
                    // DWORD value into its decimal text.
                    return System.Convert.ToString(keyServices.GetValue(KEY_NAME));
                }
            }
            catch (Exception)
            {
                return "";
            }
        }

        /// <summary>
        /// Takes the largest leading number (up to 5 digits) among file names, e.g. "00012..." gives 12.
        /// </summary>
        private static Int32 getStartSeqNumber(string _path)
        {
            if (!Directory.Exists(_path))
            {
                return 0;
            }
            // Only files are scanned, not subfolders; a missing folder already returned 0 above,
            // so numbering then starts at 1.
            string[] arrTmpFolder = Directory.GetFiles(_path);
            Int32 ext = 0;
            Int32 startNum = 0;
            try
            {
                Int32 arrCount = arrTmpFolder.Length - 1;
                for (Int32 i = 0; i <= arrCount; i++)
                {
                    // A file whose name does not start with digits is skipped; up to five leading
                    // digits are read.
                    string name = new FileInfo(arrTmpFolder[i]).Name;
                    Int32 len = 0;
                    while (len < name.Length && len < 5 && char.IsDigit(name[len]))
                    {
                        len++;
                    }
                    // char.IsDigit also accepts non-ASCII decimal digits that Int32.TryParse
                    // rejects, so such names fall through to continue.
                    if (len == 0 || !Int32.TryParse(name.Substring(0, len), out ext))
                    {
                        continue;
                    }
                    if (ext > startNum)
                    {
                        startNum = ext;
                    }

                }
                return startNum;

            }
            catch (Exception)
            {
                return 0;
            }
            finally
            {
                Array.Clear(arrTmpFolder, 0, arrTmpFolder.Length);
                GC.Collect();
            }

        }

        private void CreateFile()
        {
            try
            {
                // CreateFile swallows every failure and leaves @out null; callers then fail inside
                // their own try blocks, which also swallow the error, so those user-log lines are
                // dropped.
                if (!Directory.Exists(LOG_DIR))
                {
                    Directory.CreateDirectory(LOG_DIR);
                }
                string path = null;
                path = LOG_DIR + System.Convert.ToString(Path.DirectorySeparatorChar)
                       + myFileName;
               // TextWriter.Synchronized wraps the appending writer, so concurrent WriteLine calls
               // on this logger are serialized.
               @out = TextWriter.Synchronized(new StreamWriter(path, true));
            }
            catch (Exception)
            {
                //ログが無くても問題ないので何もしない
            }
        }
        
        /// <summary>
        /// ログファイルを出力する
        /// </summary>
        /// <param name="logPath">元のファイルパス</param>
        /// <param name="sMethodName">出力したいファイル名</param>
        /// <param name="sLogReserve">何か変更が発生するかもしれないの作った未使用引数</param>
        public void log(string logPath, string sMethodName, string sLogReserve)
        {
            //功能是否被设置为不产生XML的
            if (!myIsLogWrite)
            {
                // Nothing is copied when debug output is off or the source file is missing, and in
                // both cases SequenceNumber is not advanced; sLogReserve is never read.
                return;
            }

            //元ファイルのチェック
            string sourceFileFullPath = logPath;
            if (!File.Exists(sourceFileFullPath))
            {
                return;
            }

            //対象フォルダのチェック
            if (!Directory.Exists(xmlLogDir))
            {
                Directory.CreateDirectory(xmlLogDir);
            }

            //ファイル名を生成する
            SequenceNumber++;
            // Five-digit counter first, then the name padded with underscores to 40 characters:
            // sequence 13 and GetData give 00013GetData, then 33 underscores, then .txt.
            // getStartSeqNumber reads back these leading digits.
            string outFileName = SequenceNumber.ToString().PadLeft(5, '0')
                + sMethodName.PadRight(40, '_') + @".txt";

            //ファイル出力
            try
            {
                // File.Copy without overwrite throws if the target already exists; the exception
                // is swallowed, so that copy is skipped while the counter has already moved on.
                File.Copy(sourceFileFullPath, Path.Combine(xmlLogDir, outFileName));
            }
            catch (Exception)
            {                
            }
        }

        /// <summary>
        ///     XMLログの出力
        /// </summary>
        /// <param name="sMethodName">メソッド名</param>
        /// <param name="sMessage">出力メッセージ</param>
        public void XmlLog(string sMethodName, string sMessage)
        {
            if (!myIsLogWrite)
            {
                return;
            }
            //出力先ファイル
            StreamWriter swOutFile = null;
            bool isFunctionExceptionFlag = false;
            if (!Directory.Exists(xmlLogDir))
            {
                Directory.CreateDirectory(xmlLogDir);
            }
            // A null or blank message marks the dump as NG, and the file then holds only the
            // method name instead of XML.
            if (sMessage == null || sMessage.Trim().Equals(""))
            {
                isFunctionExceptionFlag = true;
            }
            SequenceNumber++;
            string logTail = "OK";
            if (isFunctionExceptionFlag)
            {
                logTail = "NG";
            }
            // Same numbering as log, with OK or NG before the extension, for example 00014, the
            // padded name, then OK.xml.
            string outFileName = SequenceNumber.ToString().PadLeft(5, '0')
                + sMethodName.PadRight(40, '_') + logTail + ".xml";

            XmlTextWriter xmlWrite = null;
            try
            {
                swOutFile = new StreamWriter(xmlLogDir
                    + Path.DirectorySeparatorChar + outFileName);
                if (isFunctionExceptionFlag)
                {
                    swOutFile.WriteLine(sMethodName);
                }
                else
                {
                    // The StreamWriter has only created the file at this point; it is closed first
                    // so the XmlTextWriter can open the same path for writing.
                    swOutFile.Close();
                    xmlWrite = new XmlTextWriter(xmlLogDir + Path.DirectorySeparatorChar + outFileName
                    , System.Text.Encoding.UTF8);
                    try
                    {
                        XmlDocument xmlErrorDoc = new XmlDocument();
                        // Malformed XML makes LoadXml throw; the catch then rewrites the file with
                        // the raw text, and otherwise the document is saved as UTF-8 with a
                        // four-space indent.
                        xmlErrorDoc.LoadXml(sMessage);
                        xmlWrite.Formatting = Formatting.Indented;
                        xmlWrite.Indentation = 4;
                        xmlErrorDoc.Save(xmlWrite);
                        xmlWrite.Close();
                    }
                    catch (Exception)
                    {
                        if (xmlWrite != null)
                        {
                            xmlWrite.Close();
                        }
                        // Reuses swOutFile, so the outer finally closes this writer as well.
                        swOutFile = new StreamWriter(xmlLogDir
                            + Path.DirectorySeparatorChar + outFileName);
                        swOutFile.WriteLine(sMessage);
                    }
                    finally
                    {
                        if (xmlWrite != null)
                        {
                            xmlWrite.Close();
                        }
                    }
                }// function 返回报错不启用xmldocument 
            }
            catch (Exception)
            {
                //メッセージ出力にてエラー
                return;
            }
            finally
            {
                if (swOutFile != null)
                {
                    swOutFile.Close();  
                }
                swOutFile = null;
            }
        }
        /// <summary>
        /// XML文件でログを取る
        /// </summary>
        /// <param name="sServiceName"></param>
        /// <param name="sRequest"></param>
        /// <param name="sResponse"></param>
        public void XmlLog(string sServiceName, string sRequest, string sResponse)
        {
            if (!myIsLogWrite)
            {
                return;
            }
            try
            {
                //出力先ファイル
                StreamWriter sw;
                if (!Directory.Exists(xmlLogDir))
                {
                    Directory.CreateDirectory(xmlLogDir);
                }
                //Method Name + 連番
                SequenceNumber++;
                // A null request or response becomes an empty string, so each side still gets a
                // file; both files share one counter value, for example 0015AppReqX.xml and
                // 0015AppResX.xml.
                if (sRequest == null)
                {
                    sRequest = "";
                }
                // This method pads the counter to four digits instead of five; getStartSeqNumber
                // still reads 0015 as 15 because it stops at the first non-digit.
                String path = SequenceNumber.ToString().PadLeft(4, '0') + "AppReq" + sServiceName + ".xml";
                sw = new StreamWriter(xmlLogDir + Path.DirectorySeparatorChar + path);
                try
                {
                    sw.WriteLine(sRequest);
                }
                finally
                {
                    sw.Close();
                }

                if (sResponse == null)
                {
                    sResponse = "";
                }
                path = SequenceNumber.ToString().PadLeft(4, '0') + "AppRes" + sServiceName + ".xml";

                sw = new StreamWriter(xmlLogDir + Path.DirectorySeparatorChar + path);
                try
                {
                    sw.WriteLine(sResponse);
                }
                finally
                {
                    sw.Close();
                }
            }
            catch (Exception)
            {
                return;
            }
        }

        /// <summary>
        ///     Close the Stream
        /// </summary>
        public void Close()
        {
            try
            {
                if (@out != null)
                {
                    @out.Close();
                }
            }
            catch (Exception)
            {
                //nothing to do.
            }
            finally
            {
                // The writer is set to null even if Close threw, so the next UserLog or LogHeader
                // opens a fresh appending writer.
                @out = null;
            }
        }


        public void LogMessage(string sLog)
        {
            UserLog(sLog, "E");
        }

        public void UserLog(string sLog, String Level = "I")
        {
            //出力メッセージ
            string sOutForm;

            //ファイルがNULLならば作る
            if (@out == null)
            {
                // Opens the file on first use or after Close; if that fails, @out stays null and
                // the write below throws inside the try, so the line is dropped.
                CreateFile();
            }
            try
            {
                // The level is padded to 4 characters and the local time to 24, followed by the
                // message; LogMessage passes level E.
                sOutForm = Level.PadRight(4)
                        + DateTime.Now.ToString().PadRight(24)
                        + sLog;
                @out.WriteLine(sOutForm);
                @out.Flush();
            }
            catch (Exception)
            {
                //メッセージ出力にてエラー
            }
        }

        public void LogHeader(String sFunctionName, string sHostAddress, string sRegisterName)
        {
            //ファイルが開かれてなければ、開く
            if (@out == null)
            {
                CreateFile();
            }
            try
            {
                // Writes four lines starting with #, using CLogUtility's format strings; the user
                // line is filled with Environment.UserDomainName.
                @out.WriteLine(string.Format(CLogUtility.LOG_HEADER_RESOURCE_USER,
                    System.Environment.UserDomainName));
                @out.WriteLine(string.Format(CLogUtility.LOG_HEADER_RESOURCE_MSG,
                    sFunctionName));
                @out.WriteLine(string.Format(CLogUtility.LOG_HEADER_REGISTNAME,
                     sRegisterName));
                @out.WriteLine(string.Format(CLogUtility.LOG_HEADER_HOSTADDRESS,
                     sHostAddress));
            }
            catch (Exception)
            {
                //フッタ出力にてエラー
            }
            finally
            {
                // Runs even when the file could not be opened; nothing is flushed then.
                if (@out != null)
                {
                    @out.Flush();
                }
            }
        }

        public void LogFooter(String sMessage)
        {
            try
            {
                // Does not open the file itself; before any UserLog or LogHeader, or after Close,
                // @out is null and the footer is dropped through the swallowed exception.
                @out.WriteLine("#" + sMessage);
            }
            catch (Exception)
            {
                //フッタ出力にてエラー
            }
        }


        public string FileName
        {
            get
            {
                // Built from LOG_DIR and the file name whether or not the file was ever opened.
                return this.LOG_DIR + System.Convert.ToString(Path.DirectorySeparatorChar) + myFileName;
            }
        }


    }
}
