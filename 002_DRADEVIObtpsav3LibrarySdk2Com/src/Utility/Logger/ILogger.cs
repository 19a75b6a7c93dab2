/*
 * Declares a logging contract: level-tagged entries per method, header and footer calls around an
 * operation, user messages, XML logging in two overloads, and Close.
 */
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    public interface ILogger
    {
        string ClassName { get; set; }
        string FileName { get; }
        void log(string logLevel, string sMethodName, string sLog);
        void LogHeader(string sFunctionName, string sHostAddress, string sRegistName);
        void LogFooter(string sMessage);
        /// <summary>
        /// Callers that omit Level get the default "I".
        /// </summary>
        void UserLog(string sLog, string Level = "I");
        void XmlLog(string sMethodName, string sMessage);
        /// <summary>
        /// Writes an error message to the user log.
        /// </summary>
        void LogMessage(string sLog);
        void XmlLog(string sServiceName, string sRequest, string sResponse);
        void Close();
    }
}
