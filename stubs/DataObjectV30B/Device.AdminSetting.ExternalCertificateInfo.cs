// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo
{
    [global::System.Serializable]
    public partial class CExternalCertificateInfo
    {
        public object ExternalCertificateDetails;
        public byte[] CertRawData;
        public string CertType = "";
        public string CertId = "";
        public string Issuer = "";
        public string Subject = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate ValidStart = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate ValidEnd = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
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
        public string Year = "";
        public string Month = "";
        public string Day = "";
        public string Hour = "";
        public string Minute = "";
        public string Second = "";
    }
    [global::System.Serializable]
    public partial class CValidStart
    {
        public string Year = "";
        public string Month = "";
        public string Day = "";
        public string Hour = "";
        public string Minute = "";
        public string Second = "";
    }
}
