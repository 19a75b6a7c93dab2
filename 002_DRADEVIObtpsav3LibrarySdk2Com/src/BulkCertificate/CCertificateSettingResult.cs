using DRADEVIO.bt.psa.v3.DataObjectV30B;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.BulkCertificate
{
    /// <summary>
    /// 大量設定証明書設定結果クラス.
    /// </summary>
    public class CCertificateSettingResult
    {
        /// <summary>
        /// 機器情報
        /// </summary>
        public CDevice Device;

        /// <summary>
        /// 成功か否か
        /// </summary>
        public bool IsSuccess;

        /// <summary>
        /// 設定結果
        /// </summary>
        public string ResultStatus;

        /// <summary>
        /// 出力ログファイル
        /// </summary>
        public string LogFile;
    }
}
