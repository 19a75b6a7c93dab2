// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: the card-kind questions of the
// auth device setting, answered from the card type the device is set to (CardAuthSetting.CardType).

namespace DRADEVIO.bt.psa.v4.DataObjectV345.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV40.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV401.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV41.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV421.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV422.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV50.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV51.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV512s.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV515s.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV52.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV53.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV54.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV55.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV60.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV611.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV612.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV613.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV62.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV63.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV64.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV65.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66s.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV67.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV70.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV711.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV716.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV74.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV77.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV79.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}
