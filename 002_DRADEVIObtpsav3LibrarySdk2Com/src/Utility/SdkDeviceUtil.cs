
/*
 * SdkDeviceUtil is declared here with nothing but a private constructor, so other classes cannot
 * create instances of it.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting;

using DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter;

using DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// SDK1.8及び旧バージョンデバイスを扱う際のメッセージ差異を吸収するユーティリティクラスです
    /// </summary>
    public class SdkDeviceUtil
    {
        /// <summary>
        /// Being private, this constructor keeps other classes from creating instances.
        /// </summary>
        private SdkDeviceUtil() { }
    }
}
