namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.BulkCertificate
{
    /// <summary>
    /// Certificate設定データ
    /// </summary>
    public class CCertificateSetting
    {
        /// <summary>
        /// Certificate種別
        /// </summary>
        public enum CertificateTypeEnum
        {
            /// <summary>
            /// Root Certificate
            /// </summary>
            Root = 0,
            /// <summary>
            /// Intermediate CA Certificate
            /// </summary>
            Intermediate = 1,
            /// <summary>
            /// Entity Certificate
            /// </summary>
            Entity = 2,
            /// <summary>
            /// Untrusted Device Certificate
            /// </summary>
            Untrusted = 3
        }

        /// <summary>
        /// Operation
        /// </summary>
        public CertificateTypeEnum Operation;
    }
}
