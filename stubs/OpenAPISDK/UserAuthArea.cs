// Part of the OpenAPISDK stand-in device: what a device tells about its authentication and its
// API (AppReqGetSupportMessage, AppReqGetAuthCapability) and the authentication settings of a new
// device. All answers come from the device's settings ("ApiList", "Auth.<name>"), which a device's
// settings file may change per model; a Set of the area replaces the defaults (see Setting).
using System.Text;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>The operations a new device names in its support message.</summary>
        public const string DefaultApiList =
            "AppReqLogin AppReqLogout AppReqEnterDeviceLock AppReqExitDeviceLock AppReqGetSupportMessage AppReqGetLogStatus " +
            "AppReqGetDeviceInfo AppReqGetDeviceInfoDetail AppReqGetDevicePermanentSetting AppReqSetDevicePermanentSetting " +
            "AppReqGetAuthCapability AppReqGetUserAuthSetting AppReqSetUserAuthSetting AppReqDeleteUserAuthSetting " +
            "AppReqGetTrackSetting AppReqSetTrackSetting AppReqDeleteTrackSetting " +
            "AppReqGetAbbr AppReqSetAbbr AppReqSetAbbrList AppReqDeleteAbbr AppReqGetAbbrConfiguration " +
            "AppReqGetGroupAbbr AppReqSetGroupAbbr AppReqDeleteGroupAbbr " +
            "AppReqGetProgramKey AppReqSetProgramKey AppReqDeleteProgramKey AppReqGetProgramKeyConfiguration " +
            "AppReqGetConfigFile AppReqSetConfigFile AppReqGetPanelPatternSetting " +
            "AppReqGetExternalCertificateInfo AppReqSetExternalCertificate AppReqDeleteExternalCertificate " +
            "AppReqSetPackageData AppReqSyncSetPackageData AppReqSyncGetPackageData";

        /// <summary>The device's API list (setting "ApiList", names separated by spaces).</summary>
        private string SupportMessageXml()
        {
            StringBuilder sb = new StringBuilder("<ApiList>");
            foreach (string api in GetSetting("ApiList").Split(new[] { ' ' }, System.StringSplitOptions.RemoveEmptyEntries))
            {
                sb.Append("<Api>" + Escape(api) + "</Api>");
            }
            return sb.Append("</ApiList>").ToString();
        }

        /// <summary>How many users the device holds, on its first and second network.</summary>
        private string AuthCapabilityXml()
        {
            return "<AuthCapability><MaxEntry>" + Escape(GetSetting("Auth.MaxEntry")) + "</MaxEntry><MaxUserNW2>"
                + Escape(GetSetting("Auth.MaxEntryNW2")) + "</MaxUserNW2></AuthCapability>";
        }

        /// <summary>
        /// The authentication settings of a device that was never set: the authentication and
        /// tracking types and the server function limits from the device's settings.
        /// </summary>
        private string DefaultAuthSettingXml()
        {
            StringBuilder limits = new StringBuilder();
            foreach (string f in new[] { "Copy", "Print", "PrintSend", "Scan", "Fax", "Box" })
            {
                limits.Append("<" + f + ">" + Escape(GetSetting("Auth.FunctionLimit")) + "</" + f + ">");
            }
            return "<AuthSetting><AuthMode><AuthType>" + Escape(GetSetting("Auth.AuthType")) + "</AuthType><ServerSetting><FunctionLimit>"
                + limits + "</FunctionLimit></ServerSetting></AuthMode><TrackMode><TrackType>" + Escape(GetSetting("Auth.TrackType"))
                + "</TrackType></TrackMode><SimpleAuthenticateMode>" + Escape(GetSetting("Auth.SimpleAuthenticateMode")) + "</SimpleAuthenticateMode></AuthSetting>";
        }

        /// <summary>The authentication device (card or biometric reader) of a device that was never set.</summary>
        private string DefaultAuthDeviceXml()
        {
            return "<AuthDevice><DeviceAuthMethod>" + Escape(GetSetting("Auth.DeviceAuthMethod")) + "</DeviceAuthMethod></AuthDevice>";
        }
    }
}
