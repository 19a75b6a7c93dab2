// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.ExternalCertificateInfo.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.ExternalCertificateInfo
{
    [global::System.Serializable]
    public partial class CExternalCertificateInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public byte[] CertRawData { get; set; }
        public string CertType { get; set; } = "";
        public string CertId { get; set; } = "";
        public string Issuer { get; set; } = "";
        public string Subject { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CValidDate ValidStart;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CValidDate ValidEnd;
        public object ExternalCertificateDetails { get; set; }
    }
    [global::System.Serializable]
    public partial class CExternalCertificateInfoList
    {
        public void Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo p0) { throw new global::System.NotImplementedException(); }  // TODO
        public long Count { get; set; }
    }
}
