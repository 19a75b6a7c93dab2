/*
 * Turns device data from the v2.0 and v2.3 object models into a v3.0 device object. Each static
 * method first converts the whole device, then overwrites three collections on the result's
 * Address (AbbrCollection, GroupAbbrCollection, ProgramKeyCollection) with ones converted
 * separately from the source's Address. The two methods share no state and can be called in any
 * order.
 */
using System;
using System.Windows.Forms;
using System.Xml.Serialization;

using DRADEVIO.bt.psa.v3.DataObjectV30;
using DRADEVIO.bt.psa.v2.DataObjectV23;


using CListBuddyConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CListBuddyCollection;
using CAbbrBuddyConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CAbbrBuddyCollection;

using CAbbrConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CAbbrCollection;
using CAbbrDataConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CAbbrData;

using CGroupAbbrConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CGroupAbbrCollection;
using CGroupAbbrDataConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CGroupAbbrData;

using CProgramKeyConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CProgramKeyCollection;
using CProgramKeyDataConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CProgramKeyData;

using CConfigConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CConfigCollection;
using CConfigDataConvert = DRADEVIO.bt.psa.v3.DataObjectV30.Device.CConfigData;



namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	/// <summary>
	/// Holds only static conversion methods and no fields, so calls do not depend on each other.
	/// </summary>
	public class CConvertToV30
	{
        /// <summary>
        /// Builds the v3.0 device from a v2.0 one. Because the three collection assignments run
        /// after the whole-device conversion, they replace whatever it put in those Address
        /// properties. The source and its Address are read directly, so a null source or a null
        /// source Address throws, and the converted object must come back with a non-null Address.
        /// </summary>
        public static v3.DataObjectV30.Device.CDeviceData FromV20(v2.DataObject.Device.CDeviceData source)
        {

            //--- Export DeviceData
            DataObjectV30.Device.CDeviceData altDevice = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData();

            //--- Unity Convert
            DataObjectV30.Device.CDeviceData TmpDeviceConvert = DataConvertV30.UnityToUnity.V20toV30.CConvertDevice.DataDataToV30(source);

            //--- Import Abbreviation Data
            TmpDeviceConvert.Address.AbbrCollection = CAbbrConvert.v20toV30(source.Address.AbbrCollection);

            //--- Import Group Information
            TmpDeviceConvert.Address.GroupAbbrCollection = CGroupAbbrConvert.v20toV30(source.Address.GroupAbbrCollection);
            //--- Import Program Key Data
            TmpDeviceConvert.Address.ProgramKeyCollection = CProgramKeyConvert.v20toV30(source.Address.ProgramKeyCollection);

            //--- Object Return
            return (TmpDeviceConvert);
        }
        /// <summary>
        /// Same steps as the v2.0 path, but calls the V23toV30 device converter and the v23toV30
        /// collection converters. The same null rules apply to the source, its Address and the
        /// converted Address.
        /// </summary>
        public static v3.DataObjectV30.Device.CDeviceData FromV23(v2.DataObjectV23.Device.CDeviceData source)
        {

            //--- Export DeviceData
            DataObjectV30.Device.CDeviceData altDevice = new DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData();

            //--- Unity Convert
            DataObjectV30.Device.CDeviceData TmpDeviceConvert = DataConvertV30.UnityToUnity.V23toV30.CConvertDevice.DataDataToV30(source);

            //--- Import Abbreviation Data
            TmpDeviceConvert.Address.AbbrCollection = CAbbrConvert.v23toV30(source.Address.AbbrCollection);

            //--- Import Group Information
            TmpDeviceConvert.Address.GroupAbbrCollection = CGroupAbbrConvert.v23toV30(source.Address.GroupAbbrCollection);
            //--- Import Program Key Data
            TmpDeviceConvert.Address.ProgramKeyCollection = CProgramKeyConvert.v23toV30(source.Address.ProgramKeyCollection);

            //--- Object Return
            return (TmpDeviceConvert);
        }
    }
}
