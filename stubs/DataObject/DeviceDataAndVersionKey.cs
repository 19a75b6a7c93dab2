// Stand-in for the versioned data objects (DRADEVIO.bt.psa.v2/v3/v4.DataObjectVxx): members plugin 004's
// main window reads when it takes data of an older version (clipboard paste, import from another device or
// file): Copy() of the device data (deep copy), the card-kind questions of the auth device setting (answered
// from the card type the device is set to), and the clipboard key of the lists (their type's full name).

namespace DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject
{
    public partial class CDevice
    {
        // A v2 device file carries one data set (DeviceDataB02); plugin 004's file import reads it
        // as the device's data.
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData DeviceData { get { return DeviceDataB02; } }
    }
}
