/*
 * An ILogger that discards everything: every logging method returns at once and FileName is always
 * empty, so callers can log unconditionally when no output is wanted. Only ClassName keeps state,
 * storing whatever is assigned. Close does nothing, so it can be called any number of times.
 */
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    /// <summary>
    /// 	Summary description for Logger.
    /// </summary>
    public class CNullLogger : ILogger
    {
        //formのインスタンス名
        private string sClassName;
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

        public void Close()
        {
            return;
        }

        #region not use
        public void log(string logLevel, string sMethodName, string sLog)
        {
            return;
        }

        public void XmlLog(string sMethodName, String sMessage)
        {
            return;
        }

        public void UserLog(string sLog, string Level = "I")
        {
            return;
        }

        public void LogMessage(string sLog)
        {
            // Goes through UserLog with level E, which is itself empty, so this also has no
            // effect.
            UserLog(sLog, "E");
        }

        public void LogHeader(String sMessage, string a, string b)
        {
            return;
        }

        public void LogFooter(String sMessage)
        {
            return;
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
