/*
 * Builds XML message strings from settings objects for authentication servers, reference licence
 * groups, authenticated users, authentication devices and date/time. Each public builder works on
 * a Copy() of its argument and sets to null the fields that do not apply before serializing it
 * with CXmlSerializeUtility.GetSerializedXml. It then edits the resulting string: it inserts
 * <ArraySize> elements ahead of repeated records and strips some empty tags. If an exception is
 * caught inside the try, the builder returns an empty string. The two private
 * normalizeEmptyAuthServer overloads change a server or server-group setting in place. They keep
 * data only for entries flagged as entry info and set edit flags on them.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using System.Text;
using System.IO;
using System.Xml;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using System.Xml.Serialization;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// XOD↑OタNにセットする文字列を生成するクラスです。
    /// </summary>
    public partial class CMessageUtility
    {
        /// <summary>
        /// 認証サーバ一覧からエントリ情報のみを残す
        /// </summary>
        /// <param name="serverSetting">エントリ情報のみを残すCServerSetting</param>
        /// <param name="IsSupportNdsoverTcp">Nds over Tcpのサポート有無</param>
        private static void normalizeEmptyAuthServer(CServerSetting serverSetting, bool IsSupportNdsoverTcp)
        {
            // The setting is changed in place, and a null setting is left as it is.
            if (serverSetting == null)
            {
                return;
            }
            //設置情報をIOSに渡さないため設置情報様にnullを入れておく
            if (string.Empty.Equals(serverSetting.ServerType))
            {
                // An empty ServerType becomes null, while any non-empty value is kept.
                serverSetting.ServerType = null;
            }
            // A DefaultServer of "" or "0" counts as no default server and becomes null.
            if (string.Empty.Equals(serverSetting.DefaultServer))
            {
                serverSetting.DefaultServer = null;

            }
            else if ("0".Equals(serverSetting.DefaultServer))
            {
                serverSetting.DefaultServer = null;
            }
            // Without a server list, only the ServerType and DefaultServer clean-up above applies.
            if (serverSetting.AuthenticationServerInfoList == null)
            {
                return;
            }
            CAuthenticationServerInfo Empty = null;
            // The loop reads from the copy and re-adds each item to the cleared original, so the
            // list keeps its order and length while items are reshaped.
            CAuthenticationServerInfoList tmp = serverSetting.AuthenticationServerInfoList.Copy();
            serverSetting.AuthenticationServerInfoList.Clear();
            // This is set once any item is entry info. It decides at the end whether DefaultServer
            // is kept.
            bool isEntry = false;

            foreach (CAuthenticationServerInfo c in tmp)
            {
                //設置情報がON状態なら、対応機能するNullの項目がNullになるように調整する
                if (c.IsEntryInfo)
                {

                    // The snapshot is taken before the four info blocks are cleared, so the block
                    // matching the server type can be put back from it.
                    Empty = c.Copy();
                    c.ActiveDirectoryInfo = null;
                    c.LdapServerInfo = null;
                    c.NdsInfo = null;
                    c.NtlmInfo = null;
                    // Only the block for the entry's own type is restored. For example, an Ldap
                    // entry keeps LdapServerInfo and ends with ActiveDirectoryInfo, NdsInfo and
                    // NtlmInfo set to null.
                    switch (c.WhatIsMyServerType())
                    {
                        case CEnumDefine.AuthServerType.ActiveDirectory:
                            c.ActiveDirectoryInfo = Empty.ActiveDirectoryInfo;
                            // A missing or empty Active Directory timeout is filled with "60".
                            if (string.IsNullOrEmpty(c.ActiveDirectoryInfo.ActiveDirectoryTimeout))
                            {
                                c.ActiveDirectoryInfo.ActiveDirectoryTimeout = "60";
                            }
                            break;
                        case CEnumDefine.AuthServerType.Ldap:
                            c.LdapServerInfo = Empty.LdapServerInfo;
                            break;
                        case CEnumDefine.AuthServerType.Nds:
                            c.NdsInfo = Empty.NdsInfo;
                            break;
                        case CEnumDefine.AuthServerType.Ntlm:
                            c.NtlmInfo = Empty.NtlmInfo;
                            break;
                        // SPNEGO entries keep the NTLM block, the same as Ntlm entries.
                        case CEnumDefine.AuthServerType.SPNEGO:
                            c.NtlmInfo = Empty.NtlmInfo;
                            break;
                        case CEnumDefine.AuthServerType.NdsOverTcp:
                            c.NdsInfo = Empty.NdsInfo;
                            // When the flag is false, an NdsOverTcp entry keeps its NdsInfo but is
                            // relabelled with ServerType "Nds".
                            if (!IsSupportNdsoverTcp)
                            {
                                c.ServerType = "Nds";
                            }
                            break;
                        // Any other server type keeps none of the four info blocks.
                        default:
                            break;
                    }
                    serverSetting.AuthenticationServerInfoList.Add(c);
                    isEntry = true;
                }
                else
                {
                    //設置情報がOFF状態なら、対応機能項目のすべてをNullになるように調整する
                    Empty = c.Copy();
                    // A non-entry item keeps its place in the list but loses its ServerType and
                    // all four info blocks.
                    c.ServerType = null;
                    c.ActiveDirectoryInfo = null;
                    c.LdapServerInfo = null;
                    c.NdsInfo = null;
                    c.NtlmInfo = null;
                    serverSetting.AuthenticationServerInfoList.Add(c);
                }
            }
            // Because every item is re-added, Count is 0 only when the source list was empty. With
            // no entry item, the default server reference is dropped.
            if (serverSetting.AuthenticationServerInfoList.Count == 0 || !isEntry)
            {
                serverSetting.DefaultServer = null;
            }

        }
        /// <summary>
        /// 認証サーバ一覧からエントリ情報のみを残す
        /// </summary>
        /// <param name="serverGroupSetting">エントリ情報のみを残すCServerGroupSetting</param>
        /// <param name="bIsIT6_2_3_OrAbove">IT6.2.3以上の場合に設定を保存するかのフラグ</param>
        private static void normalizeEmptyAuthServer(CServerGroupSetting serverGroupSetting, bool bIsIT6_2_3_OrAbove)
        {
            // A null setting or a null server list leaves everything unchanged. This overload does
            // no ServerType or DefaultServer clean-up.
            if (serverGroupSetting == null)
            {
                return;
            }
            if (serverGroupSetting.AuthenticationServerInfoList == null)
            {
                return;
            }
            CAuthenticationServerInfo Empty = null;
            // As in the other overload, the loop reads from a copy and re-adds to the cleared
            // list, so order and length are kept.
            CAuthenticationServerInfoList tmp = serverGroupSetting.AuthenticationServerInfoList.Copy();
            serverGroupSetting.AuthenticationServerInfoList.Clear();
            foreach (CAuthenticationServerInfo c in tmp)
            {
                //設置情報がON状態なら、対応機能するNullの項目がNullになるように調整する
                if (c.IsEntryInfo)
                {

                    // The snapshot lets the block that matches the server type be restored after
                    // all four are cleared.
                    Empty = c.Copy();
                    c.ActiveDirectoryInfo = null;
                    c.LdapServerInfo = null;
                    c.NtlmInfo = null;
                    c.NdsInfo = null;
                    // This switch has no Nds or NdsOverTcp case, so such entries fall to default
                    // and keep no info block here.
                    switch (c.WhatIsMyServerType())
                    {
                        case CEnumDefine.AuthServerType.ActiveDirectory:
                            c.ActiveDirectoryInfo = Empty.ActiveDirectoryInfo;
                            // With the flag set, the SPNEGO server name is dropped unless
                            // IsSPNEGOAuthServerNameChange reports that it was changed.
                            if (bIsIT6_2_3_OrAbove && !c.ActiveDirectoryInfo.IsSPNEGOAuthServerNameChange)
                            {
                                c.ActiveDirectoryInfo.SPNEGOAuthServerName = null;
                            }
                            break;
                        case CEnumDefine.AuthServerType.Ldap:
                            c.LdapServerInfo = Empty.LdapServerInfo;
                            // Blank or whitespace-only LDAP values become null. For example, a
                            // TimeOut of "  " trims to length 0 and is nulled; the same rule
                            // applies to SslPortNo and PortNo.
                            if (c.LdapServerInfo.TimeOut.Trim().Length == 0)
                            {
                                c.LdapServerInfo.TimeOut = null;
                            }
                            if (c.LdapServerInfo.SslPortNo.Trim().Length == 0)
                            {
                                c.LdapServerInfo.SslPortNo = null;
                            }
                            if (c.LdapServerInfo.PortNo.Trim().Length == 0)
                            {
                                c.LdapServerInfo.PortNo = null;
                            }
                            break;
                        case CEnumDefine.AuthServerType.Ntlm:
                            c.NtlmInfo = Empty.NtlmInfo;
                            break;
                        // SPNEGO entries keep the NTLM block, the same as Ntlm entries.
                        case CEnumDefine.AuthServerType.SPNEGO:
                            c.NtlmInfo = Empty.NtlmInfo;
                            break;
                        default:
                            break;
                    }
                    serverGroupSetting.AuthenticationServerInfoList.Add(c);
                }
                else
                {
                    //設置情報がOFF状態なら、対応機能項目のすべてをNullになるように調整する
                    Empty = c.Copy();
                    // A non-entry item is marked Entry "false", stripped of its name, type and all
                    // info blocks, and given EditFlag none.
                    c.Entry = "false";
                    c.ActiveDirectoryInfo = null;
                    c.LdapServerInfo = null;
                    c.NtlmInfo = null;
                    c.NdsInfo = null;
                    c.ServerName = null;
                    c.ServerType = null;
                    c.EditFlag = CEnumDefine.EEditFlag.none;
                    serverGroupSetting.AuthenticationServerInfoList.Add(c);
                }
            }
            // Server groups that are not entry info lose ServerSelect1, and entry groups are
            // flagged add.
            foreach (CServerGroupInfo sgi in serverGroupSetting.ServerGroupInfoList)
            {
                if (sgi.IsEntryInfo == false)
                {
                    sgi.ServerSelect1 = null;

                }
                else
                {
                    sgi.EditFlag = CEnumDefine.EEditFlag.add;

                }
            }
            // Surviving entry servers get EditFlag add here, because the entry branch above did
            // not set one.
            foreach (CAuthenticationServerInfo acsinfo in serverGroupSetting.AuthenticationServerInfoList)
            {
                if (acsinfo.IsEntryInfo)
                {
                    acsinfo.EditFlag = CEnumDefine.EEditFlag.add;
                }
            }
            // ICC server groups follow the same entry rule as the groups above.
            foreach (CIccServerGroupInfo iccinfo in serverGroupSetting.IccServerGroupInfoList)
            {
                if (iccinfo.IsEntryInfo == false)
                {
                    iccinfo.ServerSelect1 = null;

                }
                else
                {
                    iccinfo.EditFlag = CEnumDefine.EEditFlag.add;

                }

                // Independently of the entry state, a disabled card-information write setting
                // drops UserNameSelect and RegistIccInfoServer.
                if (!iccinfo.CardInformationWriteSetting.IsEnable)
                {
                    iccinfo.CardInformationWriteSetting.UserNameSelect = null;
                    iccinfo.CardInformationWriteSetting.RegistIccInfoServer = null;
                }
            }
            // ICC group servers that are entry info are flagged add, and the others are left as
            // they are.
            foreach (CIccServerGroupServerInfo iccinfo in serverGroupSetting.IccServerGroupServerInfoList)
            {
                if (iccinfo.IsEntryInfo)
                {
                    iccinfo.EditFlag = CEnumDefine.EEditFlag.add;
                }
            }
            // Simple server groups follow the same rule: non-entry groups lose ServerSelect1 and
            // entry groups are flagged add.
            foreach (CSimpleServerGroupInfo scsinfo in serverGroupSetting.SimpleServerGroupInfoList)
            {
                if (scsinfo.IsEntryInfo == false)
                {
                    scsinfo.ServerSelect1 = null;

                }
                else
                {
                    scsinfo.EditFlag = CEnumDefine.EEditFlag.add;
                }
            }
            // Simple group servers that are entry info are flagged add.
            foreach (CSimpleServerGroupServerInfo scsinfo in serverGroupSetting.SimpleServerGroupServerInfoList)
            {
                if (scsinfo.IsEntryInfo)
                {
                    scsinfo.EditFlag = CEnumDefine.EEditFlag.add;
                }

            }
        }
        /// <summary>
        /// Counts every element named recordName anywhere in the XML and inserts
        /// &lt;ArraySize&gt;count&lt;/ArraySize&gt; as the first child of the first match's parent.
        /// For example, three EnableCardType elements give &lt;ArraySize&gt;3&lt;/ArraySize&gt;
        /// placed ahead of them. The count covers the whole document, so matches under other
        /// parents are counted too.
        /// </summary>
        private static string appendArraySizeTag(string sourceXml, string recordName)
        {

            System.Xml.XmlDocument doc = new System.Xml.XmlDocument();
            System.Xml.XmlNodeList nl = null;
            System.Xml.XmlNode target = null;
            System.Xml.XmlElement element = null;
            // Parsing happens before the try, so malformed XML throws to the caller. In
            // GetAuthDeviceSettingMessage that exception reaches its catch and produces an empty
            // result.
            doc.LoadXml(sourceXml);
            try
            {
                nl = doc.SelectNodes("//" + recordName);
                // With no matching element, the document is returned as its InnerXml without an
                // ArraySize element.
                if (nl.Count > 0)
                {
                    target = nl[0].ParentNode;
                    element = doc.CreateElement("ArraySize");
                    element.InnerText = nl.Count.ToString();
                    target.InsertBefore(element, target.FirstChild);
                }
                // The document is re-serialized through InnerXml, so the caller gets the
                // reformatted XML, not the original string.
                return doc.InnerXml;

            }
            catch (Exception)
            {
            }
            // This is reached only when an exception is thrown after the XML was parsed.
            return "";
        }
        /// <summary>
        /// CReferLicenceSettingから、XODのメッセージを生成します。
        /// </summary>
        /// <param name="ReferLicenceSetting">
        /// 送信データのCReferLicenceSetting情報
        /// </param>
        /// <param name="MessageNamespace">
        /// XODの以下の項目の名前空間情報
        /// /XMLObject/message/body
        /// </param>
        /// <returns>
        /// XODに渡す文字列
        /// 例：<ReferLicence>
        ///         <ReferLicenceGroupList>
        ///             <ArraySize>9</ArraySize>
        ///             <ReferLicenceGroup>
        ///                 <ReferGroupNo>0</ReferGroupNo>
        ///                 <ReferGroupName>グループ01</ReferGroupName>
        ///                 <ReferPossibleLevel>Use</ReferPossibleLevel>
        ///             </ReferLicenceGroup>
        ///         </ReferLicenceGroupList>
        /// </ReferLicence>
        /// </returns>
        /// 
        public static string GetReferLicenceSettingMessage(
            CReferLicenceSetting ReferLicenceSetting, string MessageNamespace)
        {
            // Copy is called before the try, so a null argument throws to the caller instead of
            // producing an empty string.
            CReferLicenceSetting tmpSetting = ReferLicenceSetting.Copy();

            // CReferLicenceGroupリストを対象にメッセージ作成
            string xml = "<ReferLicenceGroup>"
                + "<ReferGroupNo>{0}</ReferGroupNo>"
                + "<ReferGroupName>{1}</ReferGroupName>"
                + "<ReferPossibleLevel>{2}</ReferPossibleLevel>"
                + "</ReferLicenceGroup>";

            // This holds the formatted XML for one group at a time inside the loop.
            string subMessage = null;

            // デアイライズのために配列数を追記するフォーマット
            string xmlarraytag = "<ArraySize>{0}</ArraySize>";
            StringBuilder sb = null;
            try
            {
                sb = new StringBuilder();
                sb.Append("<ReferLicence>");

                // 参照権限設定
                sb.Append("<ReferLicenceGroupList>");
                // The count comes first, followed by one record per group. For example, nine
                // groups give <ArraySize>9</ArraySize> followed by nine ReferLicenceGroup
                // elements.
                sb.Append(string.Format(xmlarraytag, tmpSetting.ReferLicenceGroupList.Count));

                foreach (CReferLicenceGroup ReferLicenceGroup in tmpSetting.ReferLicenceGroupList)
                {
                    // Each group's number, name and level are placed into the template in that
                    // order, as {0}, {1} and {2}.
                    subMessage = string.Format(xml,
                        ReferLicenceGroup.ReferGroupNo,
                        ReferLicenceGroup.ReferGroupName,
                        ReferLicenceGroup.ReferPossibleLevel);

                    sb.Append(subMessage);
                }
                // 参照権限設定のグループリスト”以下”を終了の文字列
                sb.Append("</ReferLicenceGroupList>");

                // 参照権限設定を終了の文字列
                sb.Append("</ReferLicence>");
                // The result holds only the ReferLicence element and its list, not the surrounding
                // message.
                return sb.ToString();
            }
            catch (Exception)
            {
            }
            // This is reached when building the string throws inside the try.
            return "";
        }

        /// <summary>
        /// CAuthUserSettingから、XODのメッセージを生成します。
        /// </summary>
        /// <param name="AuthUserSetting">送信データのCAuthUserSetting情報</param>
        /// <param name="MessageNamespace">XODの以下の項目の名前空間情報
        /// /XMLObject/message/body</param>
        /// <returns>XODに渡す文字列</returns>
        public static string GetAuthUserSettingMessage(CAuthUserSetting AuthUserSetting, string MessageNamespace, bool IsWriteTrack = false)
        {
            string xmlString = null;
            // The caller's object is never modified, because every change below is made to this
            // copy.
            CAuthUserSetting wkAuthUserSetting = AuthUserSetting.Copy();
            try
            {
                // Public users always get OverWritePassword "false" and no track data. Other users
                // always lose TrackID, and they keep TrackName only when IsWriteTrack is true.
                if (wkAuthUserSetting.UserType.Equals("Public"))
                {
                    wkAuthUserSetting.OverWritePassword = "false";
                    wkAuthUserSetting.TrackID = null;
                    wkAuthUserSetting.TrackName = null;
                }
                else
                {
                    wkAuthUserSetting.TrackID = null;
                    if (!IsWriteTrack)
                    {
                        wkAuthUserSetting.TrackName = null;
                    }
                }
                // Server name, card data and biometric data are never part of this message.
                wkAuthUserSetting.ServerName = null;
                wkAuthUserSetting.CardAuthData = null;
                wkAuthUserSetting.BiometricAuthData = null;
                // Each limit value is sent only when its IsLimitOn is set. Otherwise Limit is
                // nulled, the same for box number, black-and-white, colour and total print.
                if (!wkAuthUserSetting.BoxNumberLimit.IsLimitOn)
                {
                    wkAuthUserSetting.BoxNumberLimit.Limit = null;
                }
                if (!wkAuthUserSetting.BwPrint.IsLimitOn)
                {
                    wkAuthUserSetting.BwPrint.Limit = null;
                }
                if (!wkAuthUserSetting.ColorPrint.IsLimitOn)
                {
                    wkAuthUserSetting.ColorPrint.Limit = null;
                }
                if (!wkAuthUserSetting.TotalPrint.IsLimitOn)
                {
                    wkAuthUserSetting.TotalPrint.Limit = null;
                }

                xmlString = CXmlSerializeUtility.GetSerializedXml(wkAuthUserSetting, typeof(CAuthUserSetting), MessageNamespace);

                // The count from ReferGroupList goes in front of the first <ReferLicenceGroup>
                // tag. If that tag is absent, nothing is inserted.
                int pos = xmlString.IndexOf("<ReferLicenceGroup>");
                if (pos > 0)
                {
                    xmlString = xmlString.Insert(pos, string.Format("<ArraySize>{0}</ArraySize>", wkAuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count));
                }
                // Every empty self-closing AuthNo element is removed from the string.
                xmlString = xmlString.Replace("<AuthNo />", "");

                // The match is exact and case-sensitive, so "true" or "TRUE" fall to the removal
                // branch. Public users always reach that branch, because OverWritePassword was set
                // to "false" above.
                if (wkAuthUserSetting.OverWritePassword == "True")
                {
                    //ブランクがおくられた時、nullの場合はデフォルト＝＞更新なしで処理され、パスワードを消すこともできないため
                    xmlString = xmlString.Replace("<Password />", "<Password></Password>");
                }
                else
                {
                    // Without an overwrite, the empty Password element is removed entirely rather
                    // than sent blank.
                    xmlString = xmlString.Replace("<Password />", "");
                }
                return xmlString;

            }
            catch (Exception)
            {
            }
            return "";
        }
        /// <summary>
        /// CAuthDeviceSettingから、XODのメッセージを生成します。
        /// </summary>
        /// <param name="AuthDeviceSetting">
        /// 送信データのCAuthDeviceSetting情報
        /// </param>
        /// <param name="MessageNamespace">
        /// XODの以下の項目の名前空間情報
        /// /XMLObject/message/body
        /// </param>
        /// <param name="bSourceisV5">
        /// 機器情報
        /// </param>
        /// <returns>
        /// XODに渡す文字列
        /// </returns>
        public static string GetAuthDeviceSettingMessage(CAuthDeviceSetting AuthDeviceSetting, string MessageNamespace,bool bSourceisV5)
        {
            StringWriter sw = new StringWriter();
            string xmlString = null;
            // The caller's object stays unchanged, because all pruning happens on this copy.
            CAuthDeviceSetting wkAuthDeviceSetting = AuthDeviceSetting.Copy();
            // These flags record which card types appear in EnableCardTypeList. They decide which
            // ICC authentication info blocks are kept further down.
            bool felicaFlag = false;
            bool ssfcFlag = false;
            bool fcfGeneralFlag = false;
            bool fcfCampusFlag = false;
            bool felicaPrivateFlag = false;
            bool mifareFlag = false;
            bool MifarePidFlag = false;
            bool AndroidFlag = false;

            try
            {
                // Both card and biometric settings are cleared first. The switch then restores
                // only the one that fits the data type, from a fresh copy of the original.
                wkAuthDeviceSetting.CardAuthSetting = null;
                wkAuthDeviceSetting.BiometricAuthSetting = null;
                wkAuthDeviceSetting.BiometricAuthSetting = null;
                // The switch reads the original's AuthDataType, while all changes go to the
                // working copy.
                switch (AuthDeviceSetting.AuthDataType)
                {
                    case CAuthDeviceSetting.AuthDataTypeEnum.Biometric:
                        wkAuthDeviceSetting.BiometricAuthSetting = AuthDeviceSetting.BiometricAuthSetting.Copy();
                        break;
                    // These types keep the card setting but send no attribute setting at all.
                    case CAuthDeviceSetting.AuthDataTypeEnum.HID:
                    case CAuthDeviceSetting.AuthDataTypeEnum.Legic:
                    case CAuthDeviceSetting.AuthDataTypeEnum.MifarePid:
                    case CAuthDeviceSetting.AuthDataTypeEnum.FelicaPrivate:
                    case CAuthDeviceSetting.AuthDataTypeEnum.HFIDiClassSE0s:
                    case CAuthDeviceSetting.AuthDataTypeEnum.Felica:
                        wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting = null;
                        break;
                    // JpaflexId keeps the Ssfc block and nulls HidIClass, LegicPid, MifarePid,
                    // FelicaPrivate, MiFareE, HidIClassE and HidiClassSeos. Whether Ssfc survives
                    // is decided again after the switch.
                    case CAuthDeviceSetting.AuthDataTypeEnum.JpaflexId:
                        
                            wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;
                                                
                        break;

                    // PredefineClass keeps LegicPid and nulls Ssfc, HidIClass and the other five
                    // listed blocks.
                    case CAuthDeviceSetting.AuthDataTypeEnum.PredefineClass:
                        wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;
                        break;
                    // Ams keeps MifarePid and nulls Ssfc, LegicPid, HidIClass and the other four
                    // listed blocks.
                    case CAuthDeviceSetting.AuthDataTypeEnum.Ams:
                        wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;
                        break;
                    // The HidIClass block left here is still removed after the switch, where this
                    // type loses its whole attribute setting.
                    case CAuthDeviceSetting.AuthDataTypeEnum.CardInfomationWorkflow:
                        wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;
                        break;
                    // SIT keeps the card setting without any attribute setting.
                    case CAuthDeviceSetting.AuthDataTypeEnum.SIT:
                        wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting = null;
                        break;
                    // CasperId nulls every attribute block named in the other cases, including
                    // Ssfc, LegicPid and MifarePid.
                    case CAuthDeviceSetting.AuthDataTypeEnum.CasperId:
                        wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;
                        break;
                    // LoadAuthDevice keeps neither a card setting nor a biometric setting.
                    case CAuthDeviceSetting.AuthDataTypeEnum.LoadAuthDevice:
                        break;
                    default:
                        // Any other type keeps a card setting only if it is an extra card type.
                        // Otherwise CardAuthSetting stays null.
                        if (AuthDeviceSetting.CardAuthSetting.IsExtraCardType())
                        {
                            wkAuthDeviceSetting.CardAuthSetting = AuthDeviceSetting.CardAuthSetting.Copy();
                            // The three known extra types are renamed to a card type, and only the
                            // matching attribute block is kept. For example, ExtraCardType_120
                            // becomes "MiFareE" and keeps only MiFareE. Type 121 becomes
                            // "HidIClassE" and keeps HidIClassE, and type 122 becomes
                            // "HidIClassSeos" and keeps HidiClassSeos.
                            if (AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_120"))
                            {
                                wkAuthDeviceSetting.CardAuthSetting.CardType = "MiFareE";

                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;

                            }
                            else if (AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_121"))
                            {
                                wkAuthDeviceSetting.CardAuthSetting.CardType = "HidIClassE";

                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos = null;
                            }
                            else if (AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_122"))
                            {
                                wkAuthDeviceSetting.CardAuthSetting.CardType = "HidIClassSeos";

                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE = null;
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE = null;
                            }
                            else
                            {
                                // Any other extra card type is sent without attribute settings.
                                wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting = null;
                            }
                        }
                        break;
                }
                // The card post-processing below runs for every type except Biometric.
                if (wkAuthDeviceSetting.AuthDataType != CAuthDeviceSetting.AuthDataTypeEnum.Biometric)
                {
                   
                    // SIT and CardInfomationWorkflow end with no attribute setting, whatever the
                    // switch left behind.
                    if ((AuthDeviceSetting.AuthDataType == CAuthDeviceSetting.AuthDataTypeEnum.SIT) || (AuthDeviceSetting.AuthDataType == CAuthDeviceSetting.AuthDataTypeEnum.CardInfomationWorkflow))
                    {
                        wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting = null;
                    }
                    else if (AuthDeviceSetting.AuthDataType == CAuthDeviceSetting.AuthDataTypeEnum.JpaflexId)
                    {
                        // The JpaflexId attribute setting, which holds only Ssfc at this point, is
                        // kept only when Ssfc reports IsSupported.
                        if (!AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.IsSupported)
                        {
                            wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting = null;
                        }
                    }
                    // Without multi-card selection, the whole ICC authentication setting is
                    // dropped.
                    if (!wkAuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable)
                    {
                        wkAuthDeviceSetting.IccAuthenticatonSetting = null;
                    }
                    if (wkAuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable)
                    {
                        // Each match is exact and case-sensitive. Several list entries may set the
                        // same flag.
                        foreach (CEnableCardType c in wkAuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
                        {
                            if (c.CardType.Equals("Felica"))
                            {
                                felicaFlag = true;
                            }
                            if (c.CardType.Equals("Ssfc"))
                            {
                                ssfcFlag = true;
                            }
                            if (c.CardType.Equals("FcfGeneral"))
                            {
                                fcfGeneralFlag = true;
                            }
                            if (c.CardType.Equals("FcfCampus"))
                            {
                                fcfCampusFlag = true;
                            }
                            if (c.CardType.Equals("FelicaPrivate"))
                            {
                                felicaPrivateFlag = true;
                            }
                            if (c.CardType.Equals("Mifare"))
                            {
                                mifareFlag = true;
                            }
                            if (c.CardType.Equals("MifarePid"))
                            {
                                MifarePidFlag = true;
                            }
                            if (c.CardType.Equals("Android"))
                            {
                                AndroidFlag = true;
                            }                           
                        }
                        // Each of the eight ICC info blocks is kept only if its card type was
                        // listed. For example, a list of Felica and Mifare keeps FelicaIdmAuthInfo
                        // and MifareUidAuthInfo and nulls the other six.
                        if (!felicaFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.FelicaIdmAuthInfo = null;
                        }
                        if (!ssfcFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.SsfcAuthInfo = null;
                        }
                        if (!fcfGeneralFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.FcfAuthInfo = null;
                        }
                        if (!fcfCampusFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.FcfCampusAuthInfo = null;
                        }

                        if (!felicaPrivateFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.FelicaPrivateAuthInfo = null;
                        }

                        if (!mifareFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.MifareUidAuthInfo = null;
                        }

                        if (!MifarePidFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.MifarePidAuthInfo = null;
                        }

                        if (!AndroidFlag)
                        {
                            wkAuthDeviceSetting.IccAuthenticatonSetting.NfcAuthInfo = null;
                        }
                    }
                    // This is cleared only after IsMultiCardTypeSelectEnable has been read above,
                    // so the decisions there still see the original value.
                    wkAuthDeviceSetting.CardAuthSetting.MultiCardTypeSelectEnable = null;
                }

                xmlString = CXmlSerializeUtility.GetSerializedXml(wkAuthDeviceSetting, typeof(CAuthDeviceSetting), MessageNamespace);
                // An <ArraySize> with the total number of EnableCardType elements is inserted
                // before the first of them.
                xmlString = appendArraySizeTag(xmlString, "EnableCardType");

                // For JpaflexId, the CDiscriminationCodeinf and CCompanyCodeinf wrapper tags are
                // removed, every occurrence of each. The code elements then sit directly in their
                // parent, and each list gets a count before its first element.
                if (wkAuthDeviceSetting.AuthDataType == CAuthDeviceSetting.AuthDataTypeEnum.JpaflexId)
                {
                    if (xmlString.IndexOf("<CDiscriminationCodeinf>") > 0)
                    {
                        xmlString = xmlString.Replace("<CDiscriminationCodeinf>", "");
                        xmlString = xmlString.Replace("</CDiscriminationCodeinf>", "");

                        int pos = xmlString.IndexOf("<DiscriminationCode>");
                        if (pos > 0)
                        {
                            // The count is taken from the object's DiscriminationCodeList, not
                            // from the elements in the XML.
                            xmlString = xmlString.Insert(pos, string.Format("<ArraySize>{0}</ArraySize>", wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count));
                        }
                    }
                    if (xmlString.IndexOf("<CCompanyCodeinf>") > 0)
                    {
                        xmlString = xmlString.Replace("<CCompanyCodeinf>", "");
                        xmlString = xmlString.Replace("</CCompanyCodeinf>", "");

                        int pos = xmlString.IndexOf("<CompanyCode>");
                        if (pos > 0)
                        {
                            // The count is taken from the object's CompanyCodeList, not from the
                            // elements in the XML.
                            xmlString = xmlString.Insert(pos, string.Format("<ArraySize>{0}</ArraySize>", wkAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList.Count));
                        }
                    }
                }
                // Empty CardType2, PinCodeDigit and LoadAuthDeviceName elements are removed. The
                // last two are removed in both the self-closing and the open-close form.
                xmlString = xmlString.Replace("<CardType2 />", "");
                xmlString = xmlString.Replace("<PinCodeDigit />", "");
                xmlString = xmlString.Replace("<PinCodeDigit></PinCodeDigit>", "");

                xmlString = xmlString.Replace("<LoadAuthDeviceName />", "");
                xmlString = xmlString.Replace("<LoadAuthDeviceName></LoadAuthDeviceName>", "");

                return xmlString;
            }
            catch (Exception)
            {
            }
            finally
            {
                // The writer is closed on every path, including the early return of the XML.
                if (sw != null)
                {
                    sw.Close();
                }
            }
            // This is reached when any step inside the try throws.
            return "";
        }
        /// <summary>
        /// CDateTimeSettingから、XODのメッセージを生成します。
        /// </summary>
        /// <param name="datetimeSetting">
        /// 送信データのCDateTimeSetting情報
        /// </param>
        /// <param name="MessageNamespace">
        /// XODの以下の項目の名前空間情報
        /// /XMLObject/message/body
        /// </param>
        /// <returns>
        /// XODに渡す文字列
        /// </returns>
        public static string GetDateTimeSettingMessage(CDateTimeSetting datetimeSetting, string MessageNamespace)
        {
            System.IO.StringWriter sw = new System.IO.StringWriter();
            // The copy is serialized unchanged, and no tags are added or removed afterwards.
            CDateTimeSetting wkDateTimeSetting = datetimeSetting.Copy();
            try
            {
                return CXmlSerializeUtility.GetSerializedXml(wkDateTimeSetting, typeof(CDateTimeSetting), MessageNamespace);
            }
            catch (Exception)
            {
            }
            finally
            {
                if (sw != null)
                {
                    sw.Close();
                }
            }
            // This is reached when serialization throws.
            return "";
        }
        /// <summary>
        /// CDateTimeSetting_Timeから、XODのメッセージを生成します。
        /// </summary>
        /// <param name="datetimeSetting">
        /// 送信データのCDateTimeSetting情報
        /// </param>
        /// <param name="MessageNamespace">
        /// XODの以下の項目の名前空間情報
        /// /XMLObject/message/body
        /// </param>
        /// <returns>
        /// XODに渡す文字列
        /// </returns>
        public static string GetDateTimeSettingMessage_Time(CDateTimeSetting_Time datetimeSetting, string MessageNamespace)
        {
            System.IO.StringWriter sw = new System.IO.StringWriter();
            // The copy is serialized unchanged, and the string is returned without any edits.
            CDateTimeSetting_Time wkDateTimeSetting = datetimeSetting.Copy();
            try
            {
                return CXmlSerializeUtility.GetSerializedXml(wkDateTimeSetting, typeof(CDateTimeSetting_Time), MessageNamespace);
            }
            catch (Exception)
            {
            }
            finally
            {
                if (sw != null)
                {
                    sw.Close();
                }
            }
            // This is reached when serialization throws.
            return string.Empty;
        }
    }
}
