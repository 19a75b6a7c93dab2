// Part of the DataObjectV30B stand-in (DRADEVIO.bt.psa.v3.DataObjectV30B): the element names under
// which Sdk2Com's CMessageUtility sends and reads these settings (it selects "//DateTime" and "//Ntp"
// and serializes the date/time holders into the DateTime request item).
using System.Xml.Serialization;

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter
{
    [XmlRoot("DateTime")]
    public partial class CDateTimeSetting { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device
{
    [XmlRoot("DateTime")]
    public partial class CDateTimeSetting_NotGmt { }

    [XmlRoot("DateTime")]
    public partial class CDateTimeSetting_SummerTime { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B
{
    [XmlRoot("DateTime")]
    public partial class CDateTimeSetting_Time { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network
{
    [XmlRoot("Ntp")]
    public partial class CNtp { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address
{
    [XmlRoot("Abbr")]
    public partial class CAbbr { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common
{
    [XmlRoot("TsiConfiguration")]
    public partial class CTsi { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent
{
    [XmlRoot("Fax")]
    public partial class CPermanentFax { }
}

// The authentication settings, users, tracks, groups, program keys, boxes and the internal web
// server under the element names the device messages carry.
namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth
{
    [XmlRoot("AuthSetting")]
    public partial class CAuthSetting { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter
{
    [XmlRoot("AuthUserSetting")]
    public partial class CAuthUserSetting { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent
{
    [XmlRoot("AuthDevice")]
    public partial class CAuthDeviceSetting { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address
{
    [XmlRoot("TrackSetting")]
    public partial class CTrackSetting { }

    [XmlRoot("GroupAbbr")]
    public partial class CGroupAbbr { }

    [XmlRoot("ProgramKey")]
    public partial class CProgramKey { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box
{
    [XmlRoot("BoxInfo")]
    public partial class CBoxInfo { }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device
{
    [XmlRoot("InternalWebServer")]
    public partial class CInternalWebServer { }
}
