namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger
{
    /// <summary>
    /// Level marks for ILogger.UserLog, which takes the level as text ("I" information, "E" error).
    /// </summary>
    public static class LogLevel
    {
        public const string INFORMATION = "I";
        public const string ERROR = "E";
    }
}
