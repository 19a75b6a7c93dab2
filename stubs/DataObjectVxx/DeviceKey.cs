// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: the device key (v2 IDevice.Key),
// the data version's library name ("DataObjectV61"), by which the version conversion
// (Sdk2Com CDataObjectConverter.ConvertDevice) and the plugins' file results tell the versions apart.

namespace DRADEVIO.bt.psa.v4.DataObjectV34
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV34"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV345
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV345"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV40
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV40"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV401
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV401"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV41
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV41"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV42
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV42"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV421
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV421"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV422
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV422"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV50
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV50"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV51
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV51"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV511s
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV511s"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV512s
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV512s"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV513s
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV513s"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV515s
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV515s"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV52
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV52"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV521
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV521"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV5211
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV5211"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV53
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV53"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV54
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV54"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV55
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV55"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV60
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV60"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV61
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV61"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV611
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV611"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV612
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV612"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV613
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV613"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV62
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV62"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV63
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV63"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV64
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV64"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV65
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV65"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV66"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66s
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV66s"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV67
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV67"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV70
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV70"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV71"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV711
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV711"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV716
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV716"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV722
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV722"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV727
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV727"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV734
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV734"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV74
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV74"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV742
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV742"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV745
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV745"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV77
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV77"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV79
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV79"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectv52111
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectv52111"; }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV31
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV31"; }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV322"; }
    }
}
