// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo
{
    [global::System.Serializable]
    public partial class CExternalCertificateInfo
    {
        public object ExternalCertificateDetails { get; set; }
        public byte[] CertRawData { get; set; }
        public string CertType { get; set; } = "";
        public string CertId { get; set; } = "";
        public string Issuer { get; set; } = "";
        public string Subject { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate ValidStart = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate ValidEnd = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CExternalCertificateInfoList : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CValidEnd
    {
        public string Year { get; set; } = "";
        public string Month { get; set; } = "";
        public string Day { get; set; } = "";
        public string Hour { get; set; } = "";
        public string Minute { get; set; } = "";
        public string Second { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CValidStart
    {
        public string Year { get; set; } = "";
        public string Month { get; set; } = "";
        public string Day { get; set; } = "";
        public string Hour { get; set; } = "";
        public string Minute { get; set; } = "";
        public string Second { get; set; } = "";
    }
}
