// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30: the methods the V30 conversion calls on the data
// objects; the values live in the generated files.
namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address
{
    public partial class CGroupAbbr
    {
        /// <summary>Back to an empty group keeping its number; a new one is marked New.</summary>
        public void SetDefault(bool isNew)
        {
            Name = ""; SendGroup = ""; Model = "";
            AbbrNoList = new Parameter.CAbbrNoList();
            if (isNew) EditFlag = Common.CEnumDefine.EEditFlag.New;
        }
    }

    public partial class CProgramKey
    {
        public void SetDefault(bool isNew)
        {
            if (isNew) EditFlag = Common.CEnumDefine.EEditFlag.New;
        }
    }

    public partial class CProgramKeyCollection
    {
        /// <summary>V30 program keys carry no S/MIME certificate.</summary>
        public int GetSmimeDataCount() { return 0; }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter
{
    public partial class CAbbrNoList
    {
        public void Add(string abbrNo) { List.Add(abbrNo); }
    }
}
