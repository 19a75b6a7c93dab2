/*
 * Turns device XML replies into the device data objects, and moves authentication and certificate
 * bytes between files and those objects. Each reply parser loads xmlMessage into an XmlDocument
 * and finds elements by plain name with "//" XPath. The "m" prefix it registers is not used by
 * those queries. Binary data is held as strings made by byteArrayToHexString, or by
 * byteArrayToString for card type ExtraCardType_117. MakeAttachDataFile and
 * MakeAttachDataFileExtraCardType_117 turn such strings back into files. The package writers emit
 * header lines, one record per added or updated item, and "@End". Most methods report failure
 * through their return value, but every parser that takes xmlMessage calls LoadXml outside any
 * try, so malformed XML throws.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using System.Xml;
using System.Xml.Serialization;
using System.IO;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    public partial class CMessageUtility
    {
        /// <summary>
        /// Deserializes the first Ifax element found anywhere in the reply into a CPermanentIfax
        /// and hands it back through ifax. The XPath has no prefix, so the "m" namespace
        /// registration plays no part. With no Ifax element, xmlNode is null and OuterXml throws
        /// instead of the method returning false. ifax is replaced only when deserialization yields
        /// an object.
        /// </summary>
        public static bool SetIFax(string xmlMessage, string MessageNamespace, 
                                                            ref DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax ifax)
        {
            XmlDocument xmlDoc = new XmlDocument();
            XmlNode xmlNode;
            XmlSerializer serializer;
            object retObj;
            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);
            xmlNamespaceManager.AddNamespace("m", MessageNamespace);
            xmlNode = xmlDoc.SelectSingleNode("//Ifax");
            serializer = new XmlSerializer(typeof(DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax));
            // OuterXml passes just this element and its subtree to the serializer, not the whole
            // reply document.
            retObj = serializer.Deserialize(new StringReader(xmlNode.OuterXml));
            if (retObj != null)
            {
                ifax = (DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax)retObj;
                return true;
            }
            return false;
        }
        /// <summary>
        /// Adds one copied CUserInfo to UserInfoCollection for each AuthUserSetting element and
        /// returns how many elements were found. If an exception occurs partway, the method returns
        /// 0 and adds no users to the collection. The XML is parsed before
        /// the null check and outside the try, so malformed XML throws even when the collection is
        /// null.
        /// </summary>
        public static int SetUserList(string xmlMessage, string MessageNamespace, 
                                                            DataObjectV30B.Device.UserAuth.CUserInfoCollection UserInfoCollection, bool IsOpenAPIVer50, DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption oAppOption, bool bIsIT6_2_1_N_Later)
        {
            XmlDocument xmlDoc = new XmlDocument();
            XmlNodeList UsersNodeList = null;

            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);
            xmlNamespaceManager.AddNamespace("m", MessageNamespace);
            if (UserInfoCollection == null)
            {
                return 0;
            }

            DataObjectV30B.Device.UserAuth.CUserInfo userInfo = null;
            // Parsed users are staged here. UserInfoCollection is only touched in the second loop,
            // after every node has been parsed.
            System.Collections.Generic.List<DataObjectV30B.Device.UserAuth.CUserInfo> readUsers = new System.Collections.Generic.List<DataObjectV30B.Device.UserAuth.CUserInfo>();
            try
            {
                // Matches AuthUserSetting elements at any depth by plain name. Each match is
                // handed to the parser as its own OuterXml, so the parser sees only that user's
                // subtree.
                UsersNodeList = xmlDoc.SelectNodes("//" + "AuthUserSetting");
                foreach (XmlNode node in UsersNodeList)
                {
                    userInfo = new DataObjectV30B.Device.UserAuth.CUserInfo();
                    // The flag picks which parser fills userInfo. SetUserInfo2 and SetUserInfo get
                    // the same node XML, namespace and app options.
                    if (IsOpenAPIVer50)
                    {
                        SetUserInfo2(node.OuterXml, MessageNamespace, ref userInfo, oAppOption);
                    }
                    else
                    {
                        SetUserInfo(node.OuterXml, MessageNamespace, ref userInfo, oAppOption);
                    }
                    // When bIsIT6_2_1_N_Later is false, AdminEx is overwritten from IsAdmin alone,
                    // whatever the parser put there. IsAdmin true gives AdminType "AdminAll" with
                    // Authentication, Network and Security all true. False gives "NoAdmin" with
                    // all three false.
                    if (bIsIT6_2_1_N_Later == false)
                    {
                        if (userInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin)
                        {
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = "AdminAll";
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication = true;
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork        = true;
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity       = true;
                        }
                        else
                        {
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = "NoAdmin";
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication = false;
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork        = false;
                            userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity       = false;
                        }
                    }
                    else 
                    {
                        // Later versions keep the parsed AdminEx. They only set IsEditAdminType
                        // when the type is not NoAdmin; a NoAdmin user keeps whatever
                        // IsEditAdminType the parser left.
                        if (!userInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin)
                        {
                            userInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = true;
                        }
                    }

                    // A copy is kept, so the collection does not share the object that the next
                    // loop pass replaces.
                    readUsers.Add(userInfo.Copy());
                }
                foreach (DataObjectV30B.Device.UserAuth.CUserInfo readUser in readUsers)
                {
                    UserInfoCollection.Add(readUser);
                }
                // Each matched node stages exactly one user, so this count equals the number
                // added. It is 0 when the reply has no AuthUserSetting elements.
                return UsersNodeList.Count;
            }
            catch (System.Exception ex01)
            {
                return 0;
            }
        }

        /// <summary>
        /// Decodes the Base64 AuthData and AuthData2 of every AuthUserData element. It writes them,
        /// with the auth method and card type, onto the users in UserInfoCollection found by each
        /// element's AuthNo, so the collection must already hold those users. Returns the number of
        /// AuthUserData elements, or 0 when the collection is null or any step throws. Changes are
        /// made in place as each node is read, so users updated before a failure keep their new
        /// values.
        /// </summary>
        public static int SetUserPackageAuthDataList(string _AuthMethod, string _CardType, string xmlMessage, string MessageNamespace,
                                                            DataObjectV30B.Device.UserAuth.CUserInfoCollection UserInfoCollection, string sBioType)
        {
            XmlDocument xmlDoc = new XmlDocument();
            XmlNodeList UsersNodeList = null;
            DataObjectV30B.Device.UserAuth.CUserInfo  userInfo = null;
            string authNo = null;
            string auth1 = null;

            string authData = null;
            string auth2 = null;

            int lenght = 0;
            int tempLenght = 0;
            byte[] temp = null;
            byte[] tempByte = null;
            byte[] tempByteAuthData2 = null;

            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);
            xmlNamespaceManager.AddNamespace("m", MessageNamespace);
            // The null check runs after LoadXml, so malformed XML still throws even when the
            // collection is null.
            if (UserInfoCollection == null)
            {
                return 0;
            }


            // The switch below fixes lenght once for all nodes, and 0 means decoded bytes keep
            // their own length. Unknown biometric or card types, and any auth method other than
            // BiometricAuth and CardAuth, leave it 0.
            try
            {
                // クマ対応、認証データ長が固定の場合はここで長さを調整しておき、以降の処理に反映する
                switch (_AuthMethod)
                {
                    case "BiometricAuth":
                        // FingerTec
                        if (sBioType == "Au101")
                        {
                            lenght = 376;
                        }
                        // SecuGen
                        if (sBioType == "Au102")
                        {
                            lenght = 536;
                        }
                        break;
                    case "CardAuth":
                        // MFPスペックシートより (ファイル短縮のため0バイトパディング)
                        if ("Felica".Equals(_CardType))
                        {
                            lenght = 8;
                            break;
                        }
                        if ("Mifare".Equals(_CardType))
                        {
                            lenght = 4;
                        }
                        else if ("Hid".Equals(_CardType))
                        {
                            lenght = 16;
                        }
                        else if ("FcfGeneral".Equals(_CardType))
                        {
                            lenght = 272;
                        }
                        else if ("FcfCampus".Equals(_CardType))
                        {
                            lenght = 272;
                        }
                        else if ("Ssfc".Equals(_CardType))
                        {
                            lenght = 272;
                        }
                        else if("LegicPid".Equals(_CardType)){
                            lenght = 16;
                        }
                        else if("MifarePid".Equals(_CardType)){
                            lenght = 16;
                        }
                        else if ("Multiple".Equals(_CardType)) // バイナリデータの切り出しは行わない
                        {
                            lenght = 0;
                        }
                        else if ("Android".Equals(_CardType)) // バイナリデータの切り出しは行わない
                        {
                            lenght = 16; // androidはXPERIAのuidモードまたはsmartidモード
                        }
                        else
                        {
                            lenght = 0;
                        }
                        break;
                    default:
                        break;
                    }


                // Every AuthUserData element in the reply is processed, at any depth.
                UsersNodeList = xmlDoc.SelectNodes("//" + "AuthUserData");
                XmlDocument AuthUserDataDoc = null;

                foreach (XmlNode node in UsersNodeList)
                {
                    XmlDocument docNode = new XmlDocument();
                    // Each AuthUserData is reloaded into its own document, so the "//" queries
                    // below search only this element. Querying the whole reply would return the
                    // first user's AuthNo for every node. A missing AuthNo makes .Value throw,
                    // ending the method with 0.
                    docNode.LoadXml(node.OuterXml);
                    /* AuthNo */
                    authNo = docNode.SelectSingleNode("//AuthNo/text()").Value;

                    /* AuthData */
                    authData = string.Empty; 
                    // A missing AuthData element leaves authData empty, and that empty string is
                    // still written to the user below.
                    if (docNode.SelectSingleNode("//AuthData/text()") != null)
                    {
                        authData = docNode.SelectSingleNode("//AuthData/text()").Value;
                        // Text that is not valid Base64 throws FormatException, ending the whole
                        // method with 0.
                        tempByte = Convert.FromBase64String(authData);

                        //クマ対応、データ長は固定
                        if ((_AuthMethod.Equals("CardAuth") && ("Hid".Equals(_CardType) || "FcfCampus".Equals(_CardType) || "FcfGeneral".Equals(_CardType) || "Ssfc".Equals(_CardType) || "LegicPid".Equals(_CardType) || "MifarePid".Equals(_CardType))) == false)
                        {
                            // Hid, FcfCampus, FcfGeneral, Ssfc, LegicPid and MifarePid cards skip
                            // this block, so their bytes stay exactly as decoded. Otherwise a
                            // nonzero length pads with zeros or truncates. For example, a Felica
                            // card with 10 decoded bytes keeps the first 8, and one with 5 becomes
                            // those 5 plus 3 zero bytes.
                            if (lenght != 0)
                            {
                                temp = tempByte;

                                tempByte = new byte[lenght];
                                // Android replaces lenght with this node's decoded length, so its
                                // card data is kept whole at any size.
                                if ("CardAuth".Equals(_AuthMethod) && "Android".Equals(_CardType))
                                {
                                    lenght = temp.Length;
                                    tempByte = new byte[Math.Min(lenght, temp.Length)];
                                }

                                // An empty decoded array leaves the new buffer all zeros at the
                                // fixed length.
                                if (temp != null && temp.Length > 0)
                                {
                                    Array.Copy(temp, tempByte, Math.Min(lenght, temp.Length));
                                }
                            }
                        }

                        // ExtraCardType_117 keeps its bytes through byteArrayToString, and every
                        // other type is hex-encoded. SetAuthData makes the same split.
                        if ("ExtraCardType_117".Equals(_CardType))
                        {
                            authData = byteArrayToString(tempByte);
                        }
                        else
                        {
                            authData = byteArrayToHexString(tempByte);
                        }
                    }

                    // SecuGenSmartBridgeSDKの実装に伴い、認証データ機能の変更に伴う処理変更。
                    // AuthData2に対しても変換処理を行う。
                    /* AuthData2 */
                    auth2 = string.Empty; 
                    // AuthData2 follows the same length rules, without the Android special case.
                    // It reaches the user only for BiometricAuth, as AuthDataBio2.
                    if (docNode.SelectSingleNode("//AuthData2/text()") != null)
                    {
                        auth2 = docNode.SelectSingleNode("//AuthData2/text()").Value;
                        tempByteAuthData2 = Convert.FromBase64String(auth2);

                        //クマ対応、データ長は固定
                        if ( (_AuthMethod.Equals("CardAuth") && ("Hid".Equals(_CardType) || "FcfCampus".Equals(_CardType) || "FcfGeneral".Equals(_CardType) || "Ssfc".Equals(_CardType) || "LegicPid".Equals(_CardType) || "MifarePid".Equals(_CardType))) == false)
                        {
                            if (lenght != 0)
                            {
                                temp = tempByteAuthData2;

                                tempByteAuthData2 = new byte[lenght];

                                if (temp != null && temp.Length > 0)
                                {
                                    Array.Copy(temp, tempByteAuthData2, Math.Min(lenght, temp.Length));
                                }
                            }
                        }

                        if ("ExtraCardType_117".Equals(_CardType))
                        {
                            auth2 = byteArrayToString(tempByteAuthData2);
                        }
                        else
                        {
                            auth2 = byteArrayToHexString(tempByteAuthData2);
                        }
                    }


                    // Every write looks the user up again by the numeric AuthNo. A non-numeric
                    // AuthNo throws in Convert.ToInt32 and ends the method with 0.
                    UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.AuthNo = authNo;
                    // A biometric entry gets both templates, with an empty string for whichever
                    // element was absent.
                    if ("BiometricAuth".Equals(_AuthMethod))
                    {
                        UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.AuthDataBio = authData;
                        UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.AuthDataBio2 = auth2;
                        
                    }
                    // AuthData is set for every method, so for BiometricAuth it holds the same
                    // string as AuthDataBio.
                    UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.AuthData = authData;
                    UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.DeviceAuthMethod = _AuthMethod;
                    UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.CardType = _CardType;
                    // BiometricAuthDeviceType is copied only for biometric entries that carry the
                    // element. Otherwise the user's existing value stays.
                    if(UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.DeviceAuthMethod.Equals("BiometricAuth") && docNode.SelectSingleNode("//BiometricAuthDeviceType/text()") != null)
                    {
                        UserInfoCollection.ItemByAuthNo(Convert.ToInt32(authNo)).UserAuthData.BiometricAuthDeviceType = docNode.SelectSingleNode("//BiometricAuthDeviceType/text()").Value;
                    }
                }


                // This is the number of elements found, not a count of users actually changed.
                return UsersNodeList.Count;
            }
            catch (System.Exception ex01)
            {
                return 0;
            }
        }

        /// <summary>
        /// Parses the first AuthUserSetting element into a scratch CUserInfo through
        /// SetPublicUserInfo. It then stores the result of Copy() on that user's AuthUserSetting as
        /// outAuthSetting.PublicUserSetting. Returns false when outAuthSetting is null, when there
        /// is no AuthUserSetting element (OuterXml on a null node throws) or when parsing throws.
        /// Malformed XML throws before the null check.
        /// </summary>
        public static bool SetPublicUser(string xmlMessage, string MessageNamespace, ref DataObjectV30B.Device.UserAuth.CAuthSetting outAuthSetting, DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption oAppOption, bool IsMinervaZeusPulugin )
        {
            XmlDocument xmlDoc = new XmlDocument();
            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);

            xmlNamespaceManager.AddNamespace("m", MessageNamespace);
            if (outAuthSetting == null)
            {
                return false;
            }

            DataObjectV30B.Device.UserAuth.CUserInfo userInfo = null;

            try
            {
                XmlNode node = xmlDoc.SelectSingleNode("//" + "AuthUserSetting");


                userInfo = new DataObjectV30B.Device.UserAuth.CUserInfo();

                SetPublicUserInfo(node.OuterXml, MessageNamespace, ref userInfo, oAppOption, IsMinervaZeusPulugin );
                outAuthSetting.PublicUserSetting = userInfo.AuthUserSetting.Copy();

               return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Fills userInfo.UserAuthData from the reply's AuthNo, DeviceAuthMethod and CardType and
        /// from the raw bytes in fileName. It then copies that data into the field for its
        /// AuthDataType and marks it AddUpdate. It always returns 0. A missing or unreadable file
        /// leaves AuthData as it was. A null userInfo gets past the first try but throws at the
        /// switch on AuthDataType.
        /// </summary>
        public static int SetAuthData(string xmlMessage, string MessageNamespace, string fileName, CUserInfo userInfo)
        {



            FileStream fs = null;
            byte[] pData = null;
            int lenght = 0;

            XmlDocument xmlDoc = new XmlDocument();

            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);

            xmlNamespaceManager.AddNamespace("m", MessageNamespace);

            // The three fields are set in order. If an element is missing, the throw is ignored
            // and that field and the ones after it keep their earlier values.
            try
            {
                userInfo.UserAuthData.AuthNo = xmlDoc.SelectSingleNode("//AuthNo/text()").Value;
                userInfo.UserAuthData.DeviceAuthMethod = xmlDoc.SelectSingleNode("//DeviceAuthMethod/text()").Value;
                userInfo.UserAuthData.CardType = xmlDoc.SelectSingleNode("//CardType/text()").Value;
            }
            catch (Exception ex01)
            {
                // 見つからなくても無視する 
            }


            // Sets the byte count to read: 376 for Bio, 8 for Felica, 4 for Mifare. Every other
            // type leaves 0, which below means the whole file.
            switch (userInfo.UserAuthData.AuthDataType)
            {
                /* 生体認証 */
                case CUserAuthData.AuthDataTypeEnum.BioAuthData:
                    lenght = 376;
                    break;

                case CUserAuthData.AuthDataTypeEnum.FelicaCardAuthData:
                    lenght = 8;
                    break;
                /* NRM Card */
                case CUserAuthData.AuthDataTypeEnum.MifareCardAuthData:
                    lenght = 4;
                    break;
                case CUserAuthData.AuthDataTypeEnum.LocalAuthData:
                    break;

                case CUserAuthData.AuthDataTypeEnum.MessageAuthData:
                    break;

                case CUserAuthData.AuthDataTypeEnum.MultipleCardAuthData:
                    lenght = 0;
                    break;

                case CUserAuthData.AuthDataTypeEnum.CertificateData:
                    break;

                case CUserAuthData.AuthDataTypeEnum.SmimeAuthData:
                    break;

                /* Android card */
                case CUserAuthData.AuthDataTypeEnum.AndroidCardAuthData:
                    break;

                case CUserAuthData.AuthDataTypeEnum.PassmirrorServerData:
                    break;

                case CUserAuthData.AuthDataTypeEnum.FelicaCardAuthDataDirectClient:
                    break;

                default:
                    break;
            }
            try
            {
                fs = new FileStream(fileName, FileMode.Open);

                // A Multiple-type 300-byte file is read in full, while a Felica file gives only
                // its first 8 bytes. Bytes that Read does not fill stay zero, so a 5-byte Felica
                // file gives 5 bytes and 3 zeros.
                if (lenght == 0)
                {
                    lenght = Convert.ToInt32(fs.Length);
                }
                // lenght - 1 + 1 equals lenght, so the buffer is exactly the byte count to read.
                pData = new byte[lenght - 1 + 1];
                fs.Read(pData, 0, lenght);
                // CardType here is the value just read from the reply, or the earlier one if that
                // element was missing.
                if ("ExtraCardType_117".Equals(userInfo.UserAuthData.CardType))
                {
                    userInfo.UserAuthData.AuthData = byteArrayToString(pData);
                }
                else
                {
                    userInfo.UserAuthData.AuthData = byteArrayToHexString(pData);
                }
                // Only Bio, Felica, Mifare, Multiple and Android get a type-specific copy of
                // AuthData and an AddUpdate flag. Other types keep the data in AuthData alone.
                switch (userInfo.UserAuthData.AuthDataType)
                {
                    /* 生体認証 */
                    case CUserAuthData.AuthDataTypeEnum.BioAuthData:
                        userInfo.UserAuthData.BioEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddUpdate;
                        userInfo.UserAuthData.AuthDataBio = userInfo.UserAuthData.AuthData;
                        break;

                    case CUserAuthData.AuthDataTypeEnum.FelicaCardAuthData:
                        userInfo.UserAuthData.FelicaEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddUpdate;
                        userInfo.UserAuthData.AuthDataFelica = userInfo.UserAuthData.AuthData;
                        break;

                    /* NRM Card */
                    case CUserAuthData.AuthDataTypeEnum.MifareCardAuthData:
                        userInfo.UserAuthData.MifareEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddUpdate;
                        userInfo.UserAuthData.AuthDataMifare = userInfo.UserAuthData.AuthData;
                        break;

                    case CUserAuthData.AuthDataTypeEnum.LocalAuthData:
                        break;

                    case CUserAuthData.AuthDataTypeEnum.MessageAuthData:
                        break;

                    case CUserAuthData.AuthDataTypeEnum.MultipleCardAuthData:
                        userInfo.UserAuthData.MultipleEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddUpdate;
                        userInfo.UserAuthData.AuthDataMultiple = userInfo.UserAuthData.AuthData;
                        break;

                    case CUserAuthData.AuthDataTypeEnum.CertificateData:
                        break;

                    case CUserAuthData.AuthDataTypeEnum.SmimeAuthData:
                        break;

                    /* Android card */
                    case CUserAuthData.AuthDataTypeEnum.AndroidCardAuthData:
                        userInfo.UserAuthData.AndroidEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddUpdate;
                        userInfo.UserAuthData.AuthDataAndroid = userInfo.UserAuthData.AuthData;
                        break;

                    case CUserAuthData.AuthDataTypeEnum.PassmirrorServerData:
                        break;

                    case CUserAuthData.AuthDataTypeEnum.FelicaCardAuthDataDirectClient:
                        break;

                    default:
                        break;
                }
            }
            catch (Exception)
            {
                // 認証データが見つからないのは仕方がないので、無視する
            }
            finally
            {
                if (fs != null)
                {
                    try { fs.Close(); }
                    catch (Exception ex01) { }
                    fs = null;
                }
            }




            return 0;
        }

        /// <summary>
        /// Reads up to 8192 bytes from fileName, hex-encodes them and stores the string as the
        /// address entry's CertificationData. It sets CertEditFlag to AddUpdate for a non-empty
        /// string and to Delete otherwise. A missing file or read failure is ignored and abbr is
        /// left unchanged. The method always returns 0.
        /// </summary>
        public static int SetAbbrSmime(string xmlMessage, string MessageNamespace, string fileName, CAbbr abbr)
        {

            FileStream fs = null;
            byte[] pData = null;
            int lenght = 8*1024;

            int readSum = 0;
            string auth = null;
            XmlDocument xmlDoc = new XmlDocument();


            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);

            xmlNamespaceManager.AddNamespace("m", MessageNamespace);

            try
            {
                fs = new FileStream(fileName, FileMode.Open);

                // The buffer is one byte larger than the 8192 bytes requested, and only the
                // readSum bytes actually read are copied out. A 10,000-byte file yields its first
                // 8,192 bytes, and an empty file yields an empty array.
                pData = new byte[lenght + 1];
                readSum = fs.Read(pData, 0, lenght);
                byte[] temp = pData;
                pData = new byte[readSum - 1 + 1];
                if (temp != null)
                {
                    Array.Copy(temp, pData, Math.Min(readSum - 1 + 1, temp.Length));
                }

                auth = byteArrayToHexString(pData);

                abbr.SendConfiguration.AddressInfo.CertificationData = auth;
                // An empty certificate marks the entry for deletion rather than for an update with
                // no data.
                if (auth != null && auth.Length > 0)
                {
                    abbr.SendConfiguration.AddressInfo.CertEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.AddUpdate;
                }
                else
                {
                    abbr.SendConfiguration.AddressInfo.CertEditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                }
            }
            catch (Exception)
            {
                // 認証データが見つからないのは仕方がないので、無視する
            }
            finally
            {
                if (fs != null)
                {
                    try { fs.Close(); }
                    catch (Exception ex01) { }
                    fs = null;
                }
            }


            return 0;
        }

        /// <summary>
        /// Performs the same 8192-byte read and hex encoding as SetAbbrSmime, but only sets
        /// programKey's CertificationData; no edit flag is changed. Failures are ignored and it
        /// always returns 0.
        /// </summary>
        public static int SetProgramKeySmime(string xmlMessage, string MessageNamespace, string fileName, CProgramKey programKey)
        {

            FileStream fs = null;
            byte[] pData = null;
            int lenght = 8 * 1024;

            int readSum = 0;
            string auth = null;
            XmlDocument xmlDoc = new XmlDocument();


            xmlDoc.LoadXml(xmlMessage);
            XmlNamespaceManager xmlNamespaceManager = new XmlNamespaceManager(xmlDoc.NameTable);

            xmlNamespaceManager.AddNamespace("m", MessageNamespace);

            try
            {
                fs = new FileStream(fileName, FileMode.Open);

                pData = new byte[lenght + 1];
                readSum = fs.Read(pData, 0, lenght);
                byte[] temp = pData;
                pData = new byte[readSum - 1 + 1];
                if (temp != null)
                {
                    Array.Copy(temp, pData, Math.Min(readSum - 1 + 1, temp.Length));
                }

                auth = byteArrayToHexString(pData);

                programKey.SendConfiguration.AddressInfo.CertificationData = auth;
            }
            catch (Exception)
            {
                // 認証データが見つからないのは仕方がないので、無視する
            }
            finally
            {
                if (fs != null)
                {
                    try { fs.Close(); }
                    catch (Exception ex01) { }
                    fs = null;
                }
            }


            return 0;
        }

        /// <summary>
        /// Returns up to 8192 bytes of fileName as byteArrayToHexString renders them, or "" if
        /// opening or reading throws. The finally closes the stream after the return value has been
        /// computed.
        /// </summary>
        public static string GetDummySmime(string fileName) {

            FileStream fs = null;
            byte[] pData = null;
            int lenght = 8 * 1024;

            int readSum = 0;


            try
            {
                fs = new FileStream(fileName, FileMode.Open);

                pData = new byte[lenght + 1];
                readSum = fs.Read(pData, 0, lenght);
                byte[] temp = pData;
                pData = new byte[readSum - 1 + 1];
                if (temp != null)
                {
                    Array.Copy(temp, pData, Math.Min(readSum - 1 + 1, temp.Length));
                }

                return byteArrayToHexString(pData);
            }
            catch (Exception)
            {
                // 認証データが見つからないのは仕方がないので、無視する
            }
            finally
            {
                if (fs != null)
                {
                    try { fs.Close(); }
                    catch (Exception ex01) { }
                    fs = null;
                }
            }


            return "";
        }

        /// <summary>
        /// Reverses the hex encoding: it converts strAttachData with hexStringToByteArray and
        /// writes the bytes to fileName, replacing any existing file. outDataSize is set before the
        /// file is opened, so it holds the byte count even when creating or writing fails and false
        /// is returned. A failed conversion leaves outDataSize unchanged.
        /// </summary>
        public static bool MakeAttachDataFile(string fileName, string strAttachData, ref int outDataSize)
        {
            FileStream fs = null;
            byte[] lData = null;


            try
            {
                lData = hexStringToByteArray(strAttachData);
                outDataSize = lData.Length;
                fs = new FileStream(fileName, FileMode.Create);
                fs.Write(lData, 0, lData.Length);

                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (fs != null)
                {
                    try
                    {
                        fs.Close();
                    }
                    catch (Exception ex01)
                    {
                    }
                    fs = null;
                }
            }
        }

        /// <summary>
        /// Handles data stored for ExtraCardType_117 through byteArrayToString, which
        /// StringToByteArray turns back into bytes. The outDataSize and overwrite behaviour match
        /// MakeAttachDataFile.
        /// </summary>
        public static bool MakeAttachDataFileExtraCardType_117(string fileName, string strAttachData, ref int outDataSize)
        {
            FileStream fs = null;
            byte[] lData = null;


            try
            {
                lData = StringToByteArray(strAttachData);
                outDataSize = lData.Length;
                fs = new FileStream(fileName, FileMode.Create);
                fs.Write(lData, 0, lData.Length);

                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (fs != null)
                {
                    try
                    {
                        fs.Close();
                    }
                    catch (Exception ex01)
                    {
                    }
                    fs = null;
                }
            }
        }


        public static bool MakeTrackPackageData(string OapMajor
                                                                    , string OapMinor
                                                                    , string inProductName
                                                                    , string fileName
                                                                    , DataObjectV30B.Device.UserAuth.CTrackInfoCollection oTrackInfoCollection)
        {

            StreamWriter streamWriter = null;
            FileHeader fileHeader = null;
            DataHeader dataHeader = null;

            try
            {
                fileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                dataHeader = new DataHeader(CCommon.DataTypeEnum.Track);
                streamWriter = new StreamWriter(fileName, false);

                streamWriter.WriteLine(fileHeader.GetLine());
                streamWriter.WriteLine(dataHeader.GetLine());
                streamWriter.WriteLine(DataObjectV30B.Device.UserAuth.CTrackInfo.GetPackageHeader());
                foreach (DataObjectV30B.Device.UserAuth.CTrackInfo item in oTrackInfoCollection)
                {
                    // Items with any other edit flag, such as Delete, are left out of the package.
                    if (item.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update
                        || item.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Add)
                    {
                        streamWriter.WriteLine(normalizedForPackageData(item.GetPackageDataRecord()));
                    }
                }
                streamWriter.WriteLine("@End");

                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (streamWriter != null)
                {
                    try
                    {
                        streamWriter.Close();
                    }
                    catch (Exception ex02)
                    {
                    }
                    streamWriter = null;
                }
            }
        }

        /// <summary>
        /// Writes the user package in the same layout as MakeTrackPackageData, with a UserAuth data
        /// header. The two version flags are passed to both GetPackageHeader and every
        /// GetPackageDataRecord, with false as the middle argument in both, so the columns and
        /// records agree. It returns false on any exception.
        /// </summary>
        public static bool MakeUserPackageData(string OapMajor
                                                                    , string OapMinor
                                                                    , string inProductName
                                                                    , string fileName
                                                                    , DataObjectV30B.Device.UserAuth.CUserInfoCollection oUserInfoCollection, bool _bIsIT5_4_2_N_Later, bool _bIsIT6_2_1_N_Later)
        {

            StreamWriter streamWriter = null;
            FileHeader fileHeader = null;
            DataHeader dataHeader = null;

            try
            {
                fileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                dataHeader = new DataHeader(CCommon.DataTypeEnum.UserAuth);
                streamWriter = new StreamWriter(fileName, false);

                streamWriter.WriteLine(fileHeader.GetLine());
                streamWriter.WriteLine(dataHeader.GetLine());
                streamWriter.WriteLine(DataObjectV30B.Device.UserAuth.CUserInfo.GetPackageHeader(_bIsIT5_4_2_N_Later, false,_bIsIT6_2_1_N_Later));
                foreach (DataObjectV30B.Device.UserAuth.CUserInfo item in oUserInfoCollection)
                {
                    // Only users flagged Add or Update are written; all others are skipped.
                    if (item.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update
                        || item.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Add)
                    {
                        streamWriter.WriteLine(normalizedForPackageData(item.GetPackageDataRecord(_bIsIT5_4_2_N_Later, false, _bIsIT6_2_1_N_Later)));
                    }
                }
                streamWriter.WriteLine("@End");

                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (streamWriter != null)
                {
                    try
                    {
                        streamWriter.Close();
                    }
                    catch (Exception ex02)
                    {
                    }
                    streamWriter = null;
                }
            }
        }
    }
}
