using System;
using System.Text;
using System.Xml;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using AuthDataTypeEnum = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum;
using MarketAreaType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.MarketAreaType;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// Package-data writers for devices without VLAN, the track list reader and the byte/text
    /// helpers the other pieces use.
    /// </summary>
    public partial class CMessageUtility
    {
        #region PackageData (non-VLAN)
        // The non-VLAN writers produce the same file as their VLAN siblings: same headers, same
        // EditFlag filters and the same "@End" terminator.

        /// <summary>
        /// MarketArea is the device's market area text; "JPN" or "Japan" keep the Japanese search
        /// keys, any other area gets them replaced as the VLAN writer does.
        /// </summary>
        public static bool MakeAbbrPackageData(string OapMajor, string OapMinor, string productName, string fileName, CAbbrCollection oAbbrCollection, string MarketArea)
        {
            MarketAreaType area = ("JPN".Equals(MarketArea, StringComparison.OrdinalIgnoreCase) || "Japan".Equals(MarketArea, StringComparison.OrdinalIgnoreCase))
                ? MarketAreaType.JPN : MarketAreaType.OTHER;
            return MakeAbbrPackageDataVLAN(OapMajor, OapMinor, productName, fileName, oAbbrCollection, area);
        }

        public static bool MakeAbbrSmimePackageData(string OapMajor, string OapMinor, string inProductName, string fileName, CAbbrCollection oAbbrCollection)
        {
            return MakeAbbrSmimePackageDataVLAN(OapMajor, OapMinor, inProductName, fileName, oAbbrCollection);
        }

        public static bool MakeGroupAbbrPackageData(string OapMajor, string OapMinor, string inProductName, string fileName, CGroupAbbrCollection oGroupAbbrCollection)
        {
            return MakeGroupAbbrPackageDataVLAN(OapMajor, OapMinor, inProductName, fileName, oGroupAbbrCollection);
        }

        public static bool MakeProgramPackageData(string OapMajor, string OapMinor, string inProductName, string fileName, CProgramKeyCollection oProgramKeyCollection)
        {
            return MakeProgramPackageDataVLAN(OapMajor, OapMinor, inProductName, fileName, oProgramKeyCollection);
        }

        public static bool MakeProgramKeySmimePackageData(string OapMajor, string OapMinor, string inProductName, string fileName, CProgramKeyCollection oProgramKeyCollection)
        {
            return MakeProgramKeySmimePackageDataVLAN(OapMajor, OapMinor, inProductName, fileName, oProgramKeyCollection);
        }

        public static bool MakeAuthDataPackageData(string OapMajor, string OapMinor, string inProductName, string fileName, CUserInfoCollection oUserInfoCollection, AuthDataTypeEnum deviceAuthType, string sBioType, DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting CardAuthSetting, AuthDataTypeEnum deviceCardType2 = AuthDataTypeEnum.None)
        {
            return MakeAuthDataPackageDataVLAN(OapMajor, OapMinor, inProductName, fileName, oUserInfoCollection, deviceAuthType, sBioType, CardAuthSetting, deviceCardType2);
        }

        public static bool MakeAuthDataPackageDataWithAuthData2(string OapMajor, string OapMinor, string inProductName, string fileName, CUserInfoCollection oUserInfoCollection, AuthDataTypeEnum deviceAuthType, string sBioType)
        {
            return MakeAuthDataPackageDataWithAuthData2VLAN(OapMajor, OapMinor, inProductName, fileName, oUserInfoCollection, deviceAuthType, sBioType);
        }

        /// <summary>
        /// One package-data record per line: line breaks inside a value become spaces and a
        /// missing record becomes an empty line.
        /// </summary>
        private static string normalizedForPackageData(string record)
        {
            if (record == null)
            {
                return string.Empty;
            }
            return record.Replace("\r\n", " ").Replace('\r', ' ').Replace('\n', ' ');
        }
        #endregion

        #region Track list
        /// <summary>
        /// Adds one copied CTrackInfo to TrackInfoCollection for each TrackSetting element and
        /// returns how many were found, as SetUserList does for users. On OpenAPI 5.0 and later a
        /// monochrome device gets its colour function limits narrowed to black only.
        /// </summary>
        public static int SetTrackList(string xmlMessage, string MessageNamespace, CTrackInfoCollection TrackInfoCollection, bool IsOpenAPIVer50, bool IsMonochrome)
        {
            XmlDocument xmlDoc = new XmlDocument();
            xmlDoc.LoadXml(xmlMessage);
            if (TrackInfoCollection == null)
            {
                return 0;
            }
            try
            {
                XmlNodeList trackNodeList = xmlDoc.SelectNodes("//" + "TrackSetting");
                foreach (XmlNode node in trackNodeList)
                {
                    CTrackInfo trackInfo = new CTrackInfo();
                    SetTrackInfo(node.OuterXml, MessageNamespace, ref trackInfo);
                    if (IsOpenAPIVer50 && IsMonochrome)
                    {
                        CVersionConvertUtility.updateTrackFunctionLimitForV5Monochrom(trackInfo);
                    }
                    TrackInfoCollection.Add(trackInfo.Copy());
                }
                return trackNodeList.Count;
            }
            catch (Exception)
            {
                return 0;
            }
        }

        /// <summary>
        /// A track read from package data carries type-1 (true/false) function limits; the type-2
        /// fields are filled from them the way track messages are converted.
        /// </summary>
        private static void setTrackFunctionLimitType2FromType1(CTrackInfo trackAuthData)
        {
            ConvertTrackFunction(ref trackAuthData.TrackSetting.FunctionLimit);
        }
        #endregion

        #region Byte conversion
        /// <summary>Bytes as upper-case hex text, two digits a byte; null gives an empty string.</summary>
        public static string byteArrayToHexString(byte[] data)
        {
            if (data == null)
            {
                return string.Empty;
            }
            StringBuilder sb = new StringBuilder(data.Length * 2);
            foreach (byte b in data)
            {
                sb.Append(b.ToString("X2"));
            }
            return sb.ToString();
        }

        /// <summary>Hex text (two digits a byte) back to bytes.</summary>
        private static byte[] hexStringToByteArray(string hex)
        {
            if (string.IsNullOrEmpty(hex))
            {
                return new byte[0];
            }
            byte[] ret = new byte[hex.Length / 2];
            for (int i = 0; i < ret.Length; i++)
            {
                ret[i] = Convert.ToByte(hex.Substring(i * 2, 2), 16);
            }
            return ret;
        }

        /// <summary>Bytes as text, one character a byte (the ExtraCardType_117 form); trailing zero bytes are dropped.</summary>
        private static string byteArrayToString(byte[] data)
        {
            if (data == null)
            {
                return string.Empty;
            }
            return Encoding.GetEncoding("ISO-8859-1").GetString(data).TrimEnd('\0');
        }

        /// <summary>The reverse of byteArrayToString: one byte a character.</summary>
        private static byte[] StringToByteArray(string text)
        {
            return Encoding.GetEncoding("ISO-8859-1").GetBytes(text ?? string.Empty);
        }
        #endregion
    }
}
