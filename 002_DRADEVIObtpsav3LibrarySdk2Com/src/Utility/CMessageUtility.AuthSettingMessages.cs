/*
 * Prepares device setting objects for XML messages by setting empty, disabled or inapplicable
 * parts of a program key or an authentication setting to null and then serializing the object with
 * CXmlSerializeUtility.GetSerializedXml. GetProgramKeyMessage cleans its program key through
 * toNormalize, which turns blank text into null. GetAuthSettingMessage prunes the object returned
 * by Copy() according to enable switches and device capability flags. It then calls
 * normalizeEmptyAuthServer and, when IsNotSupportNDS is set,
 * normalizeAuthServerForZeusSZX0AndLater, and rewrites the XML text with appendArraySizeTag and
 * string replacements. GetAuthSettingDeleteExternalServerListMessage uses the same output steps
 * for a new setting holding twenty unregistered servers. The three message builders catch every
 * exception and return an empty string, while ConvertToFunctionForV4 fills unparsable
 * function-limit flags with a default.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using System;
using System.Collections.Generic;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    #region CMessageUtility
    public partial class CMessageUtility
    {
        /// <summary>
        /// Normalizes the given program key in place, not a copy, so the caller's object keeps the
        /// nulled fields after the call. Each optional section is touched only when it and all its
        /// parents are non-null, and a missing section is serialized as it is. Any exception,
        /// including one from a null target or from serialization, is swallowed and an empty string
        /// is returned.
        /// </summary>
        public static string GetProgramKeyMessage(CProgramKey target, string MessageNamespace)
        {
            try
            {
                // Scan settings: blank thickness, erase, full-range, original size and zoom type
                // values become null rather than staying as empty or whitespace text.
                if (target.ScanConfiguration != null)
                {
                    target.ScanConfiguration.Thick = toNormalize(target.ScanConfiguration.Thick);
                    target.ScanConfiguration.NoImageAreaErase = toNormalize(target.ScanConfiguration.NoImageAreaErase);
                    target.ScanConfiguration.FullRangeImage = toNormalize(target.ScanConfiguration.FullRangeImage);
                    if (target.ScanConfiguration.OriginalSize != null)
                    {
                        target.ScanConfiguration.OriginalSize.SizeCode = toNormalize(target.ScanConfiguration.OriginalSize.SizeCode);
                        target.ScanConfiguration.OriginalSize.FeedDirection = toNormalize(target.ScanConfiguration.OriginalSize.FeedDirection);
                    }
                    if (target.ScanConfiguration.Zoom != null)
                    {
                        target.ScanConfiguration.Zoom.MagType = toNormalize(target.ScanConfiguration.Zoom.MagType);
                    }
                }
                // Print text settings: Stamp and DateStamp have their character size and both
                // position adjustments normalized, while PageStamp has only its position
                // adjustments normalized. Horizontal and Vertical are checked separately, so one
                // may be present without the other.
                if (target.PrintConfiguration != null && target.PrintConfiguration.TextPrintInfo != null)
                {
                    if (target.PrintConfiguration.TextPrintInfo.Stamp != null)
                    {
                        target.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize = toNormalize(target.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize);
                        if (target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust != null)
                        {
                            if (target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal != null)
                            {
                                target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction = toNormalize(target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction);
                                target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value = toNormalize(target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value);
                            }
                            if (target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical != null)
                            {
                                target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction = toNormalize(target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction);
                                target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value = toNormalize(target.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value);
                            }
                        }
                    }
                    if (target.PrintConfiguration.TextPrintInfo.DateStamp != null)
                    {
                        target.PrintConfiguration.TextPrintInfo.DateStamp.CharacterSize = toNormalize(target.PrintConfiguration.TextPrintInfo.DateStamp.CharacterSize);
                        if (target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust != null)
                        {
                            if (target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal != null)
                            {
                                target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction = toNormalize(target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction);
                                target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value = toNormalize(target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value);
                            }
                            if (target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical != null)
                            {
                                target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction = toNormalize(target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction);
                                target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value = toNormalize(target.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value);
                            }
                        }
                    }
                    if (target.PrintConfiguration.TextPrintInfo.PageStamp != null)
                    {
                        if (target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust != null)
                        {
                            if (target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal != null)
                            {
                                target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction = toNormalize(target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction);
                                target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value = toNormalize(target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value);
                            }
                            if (target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical != null)
                            {
                                target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction = toNormalize(target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction);
                                target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value = toNormalize(target.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value);
                            }
                        }
                    }
                }
                // The serializer sees the normalized object, and MessageNamespace is passed
                // through unchanged.
                return CXmlSerializeUtility.GetSerializedXml(target, typeof(CProgramKey), MessageNamespace);
            }
            catch (Exception)
            {
            }
            // Reached only after an exception in the try block, so an empty string is the sole
            // failure signal.
            return "";
        }

        /// <summary>
        /// Maps null, empty and whitespace-only strings to null and returns every other string
        /// unchanged, without trimming. Example: "  " gives null, while " A4 " is returned as " A4
        /// " with its spaces.
        /// </summary>
        private static string toNormalize(string data)
        {

            if (data == null)
            {
                return null;
            }


            // Trim is used only for the test. The stored value is never trimmed.
            if (data.Trim().Length == 0)
            {
                return null;
            }


            return data;
        }

        /// <summary>
        /// Fills in function-limit flags that are not valid booleans, for server users only. The
        /// object is changed through the reference, and the return value is false on every path, so
        /// callers must read the result from oFunctionLimit.
        /// </summary>
        public static bool ConvertToFunctionForV4(ref CFunctionLimit oFunctionLimit, E_FuctionUserType eType, bool IsBlackAsTrue)
        {
            bool blnTemp;
            // Public users are left untouched, and their flags stay as given even when unparsable.
            if (eType == E_FuctionUserType.E_PublicUser)
            {
            }
            else
            {
                switch (eType)
                {
                    // Each of the five flags is tested with bool.TryParse, which accepts true or
                    // false in any letter case. Anything else, including null or empty, is
                    // replaced by IsBlackAsTrue written as lowercase "true" or "false". Example:
                    // EnableCopy "1" with IsBlackAsTrue true becomes "true", while "False" is kept
                    // as is.
                    case E_FuctionUserType.E_Server:

                        if (!bool.TryParse(oFunctionLimit.EnablePrint, out blnTemp))
                        {
                            oFunctionLimit.EnablePrint = IsBlackAsTrue.ToString().ToLower();
                        }
                        if (!bool.TryParse(oFunctionLimit.EnableScan, out blnTemp))
                        {
                            oFunctionLimit.EnableScan = IsBlackAsTrue.ToString().ToLower();
                        }
                        if (!bool.TryParse(oFunctionLimit.EnablePrintSend, out blnTemp))
                        {
                            oFunctionLimit.EnablePrintSend = IsBlackAsTrue.ToString().ToLower();
                        }
                        if (!bool.TryParse(oFunctionLimit.EnableCopy, out blnTemp))
                        {
                            oFunctionLimit.EnableCopy = IsBlackAsTrue.ToString().ToLower();
                        }
                        if (!bool.TryParse(oFunctionLimit.EnableFaxSend, out blnTemp))
                        {
                            oFunctionLimit.EnableFaxSend = IsBlackAsTrue.ToString().ToLower();
                        }
                        break;
                    // User types other than public and server also keep their flags unchanged.
                    default:
                        break;
                }
            }
            return false;
        }

        /// <summary>
        /// Builds the authentication-setting message for a device described by the flags: IP filter
        /// support, NDS and NDS-over-TCP support, IWS, and three flags named for levels that decide
        /// which sections may be sent. All pruning below is done on the object returned by
        /// AuthSetting.Copy(). On any exception, including a null reference from a missing section,
        /// the method returns an empty string.
        /// </summary>
        public static string GetAuthSettingMessage(CAuthSetting AuthSetting, string MessageNamespace, bool IsSupportNdsoverTcp,
            bool IsAllowIPFilter, bool IsNotSupportNDS, bool bIsIT5_4_0_OrAbove, bool bIsIT6_2_1_OrAbove, bool bIsIT6_2_3_OrAbove, bool IsIWSEnable = false)
        {
            System.IO.StringWriter sw = new System.IO.StringWriter();
            CAuthSetting oAuthSetting = AuthSetting.Copy();

            try
            {

                // IP filtering: the range settings are kept only when IsAllowIPFilter and
                // IsNoAuthPrintOn are both true. If IsIPFilterAllow is false, the settings remain
                // but their address list is dropped. Example: true, true and false gives range
                // settings without IPAddressRangeList.
                if (IsAllowIPFilter == false)
                {
                    oAuthSetting.CommonMode.IPAddressRangeSettings = null;
                }
                else if (oAuthSetting.CommonMode.IsNoAuthPrintOn == false)
                {
                    oAuthSetting.CommonMode.IPAddressRangeSettings = null;
                }
                else
                {
                    if (oAuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow == false)
                    {
                        oAuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList = null;
                    }
                }

                // Only exact empty strings become null here. string.Empty.Equals returns false for
                // a null field instead of throwing, and whitespace-only text is kept.
                if (string.Empty.Equals(oAuthSetting.CommonMode.LogOutSetting))
                {
                    oAuthSetting.CommonMode.LogOutSetting = null;
                }
                if (string.Empty.Equals(oAuthSetting.CommonMode.LogoutDisplaySetting))
                {
                    oAuthSetting.CommonMode.LogoutDisplaySetting = null;
                }


                // The same exact-empty rule applies to the home address and send address limit
                // switches.
                if (string.Empty.Equals(oAuthSetting.AuthMode.EnableHomeAddress))
                {
                    oAuthSetting.AuthMode.EnableHomeAddress = null;
                }
                if (string.Empty.Equals(oAuthSetting.AuthMode.SendAddressLimit))
                {
                    oAuthSetting.AuthMode.SendAddressLimit = null;
                }

                // Print-easy authentication: when disabled, its server setting is dropped. When
                // enabled with an alternative server, an empty LDAP password or domain name in
                // that alternative's server setting becomes null, and each level of Detail is
                // null-checked first.
                if (!oAuthSetting.PrintEasyAuthentication.IsEnable)
                {
                    oAuthSetting.PrintEasyAuthentication.ServerSetting = null;
                }
                else
                {
                    if (oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable)
                    {
                        if (oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail != null)
                        {
                            if (oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting != null)
                            {
                                if (oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.LdapUser != null)
                                {
                                    if (string.IsNullOrEmpty(oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.LdapUser.Password) == true)
                                    {
                                        oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.LdapUser.Password = null;
                                    }

                                    if (string.IsNullOrEmpty(oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.LdapUser.DomainName) == true)
                                    {
                                        oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail.ServerSetting.LdapUser.DomainName = null;
                                    }
                                }
                            }
                        }
                    }
                }
                // Auth data search disabled: both its server setting and its alternative server
                // setting are dropped, and the card information write names are pruned by the same
                // rule as in the enabled branch.
                if (!oAuthSetting.AuthDataSearch.IsEnable)
                {
                    oAuthSetting.AuthDataSearch.ServerSetting = null;
                    oAuthSetting.AuthDataSearch.AlternativeServerSetting = null;
                    // Card information write: when disabled, all five user names are cleared. When
                    // enabled, only the first three are nulled if empty, and the self-closing
                    // empty Server1UserName and Server2UserName tags are removed later by the text
                    // replacements.
                    if (!oAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEnable)
                    {
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.Server1UserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.Server2UserName = null;
                    }
                    else
                    {
                        if (string.IsNullOrEmpty(oAuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName))
                        {
                            oAuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName = null;
                        }
                        if (string.IsNullOrEmpty(oAuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName))
                        {
                            oAuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName = null;
                        }
                        if (string.IsNullOrEmpty(oAuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName))
                        {
                            oAuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName = null;
                        }
                    }

                }
                else
                {
                    // Auth data search enabled: a disabled alternative server loses its Detail. An
                    // enabled one keeps it, with an empty LDAP password or domain name turned into
                    // null.
                    if (!(oAuthSetting.AuthDataSearch.AlternativeServerSetting.IsEnable))
                    {
                        oAuthSetting.AuthDataSearch.AlternativeServerSetting.Detail = null;
                    }
                    else
                    {
                        var alternative = oAuthSetting.AuthDataSearch.AlternativeServerSetting;
                        if (alternative.IsEnable)
                        {
                            if (alternative.Detail != null)
                            {
                                var detail = alternative.Detail;
                                if (detail.ServerSetting != null)
                                {
                                    var srvsetting = detail.ServerSetting;
                                    if (srvsetting.LdapUser != null)
                                    {
                                        if (string.IsNullOrEmpty(srvsetting.LdapUser.Password))
                                        {
                                            srvsetting.LdapUser.Password = null;
                                        }
                                        if (string.IsNullOrEmpty(srvsetting.LdapUser.DomainName))
                                        {
                                            srvsetting.LdapUser.DomainName = null;
                                        }
                                    }
                                }
                            }
                        }
                    }

                    // This is the same card-information rule as in the disabled branch, so it
                    // applies whether or not the search itself is enabled.
                    if (!oAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEnable)
                    {
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.Server1UserName = null;
                        oAuthSetting.AuthDataSearch.CardInformationWriteSetting.Server2UserName = null;
                    }
                    else
                    {
                        if (string.IsNullOrEmpty(oAuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName))
                        {
                            oAuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName = null;
                        }
                        if (string.IsNullOrEmpty(oAuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName))
                        {
                            oAuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName = null;
                        }
                        if (string.IsNullOrEmpty(oAuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName))
                        {
                            oAuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName = null;
                        }
                    }
                }

                // Strengthened authentication: a disabled setting drops its domain setting. When
                // enabled, each empty Active Directory account, password, domain name and timeout
                // becomes null.
                if (!oAuthSetting.StrengthenAuthSetting.IsEnable)
                {
                    oAuthSetting.StrengthenAuthSetting.DomainSetting = null;
                }
                else
                {
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount = null;
                    }
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword = null;
                    }
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName = null;
                    }
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut = null;
                    }
                }
                
                // This runs regardless of whether print-easy authentication is enabled, so a
                // disabled alternative loses its Detail here.
                if(!oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.IsEnable)
                {
                    oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting.Detail = null;
            }

                if (!oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable)
                {
                    oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail = null;
                }
                else
                {
                    // An AlternativeServerSelect of "-1" or empty is treated as no selection and
                    // becomes null. Example: "-1" or "" gives null, and "2" is kept.
                    if ("-1".Equals(oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail.AlternativeServerSelect)
                        | string.IsNullOrEmpty(oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail.AlternativeServerSelect))
                    {
                        oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail.AlternativeServerSelect = null;
                    }
                }

                // The server list goes through normalizeEmptyAuthServer with IsSupportNdsoverTcp
                // before any type-based removal, so that removal works on its result.
                normalizeEmptyAuthServer(oAuthSetting.AuthMode.ServerSetting, IsSupportNdsoverTcp);

                // When NDS is not supported, NDS over TCP and SecureWSD entries are unregistered,
                // and the default and alternative selections move to remaining entries.
                if (IsNotSupportNDS)
                {
                    normalizeAuthServerForZeusSZX0AndLater(oAuthSetting.AuthMode.ServerSetting);
                }

                // The default group id decides which server list is kept. int.TryParse leaves 0 on
                // failure, so an empty, non-numeric or out-of-range value such as "9999999999"
                // takes the else branch. Only the exact value int.MaxValue ("2147483647") drops
                // the group setting and keeps the plain server list.
                int nDefaultGroupId = 0;
                int.TryParse(oAuthSetting.ServerGroupSetting.DefaultServerGroup, out nDefaultGroupId);
                if (nDefaultGroupId == int.MaxValue)
                {
                    oAuthSetting.ServerGroupSetting = null;
                }
                else
                {
                    // With the group setting kept, its servers are normalized using
                    // bIsIT6_2_3_OrAbove, and the per-server list under AuthMode is dropped.
                    normalizeEmptyAuthServer(oAuthSetting.ServerGroupSetting, bIsIT6_2_3_OrAbove);
                    oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = null;
                }

                // bIsIT5_4_0_OrAbove overrides the choice above. When true, the plain server list
                // and all three alternative server settings are removed; when false, the group
                // setting is removed. Example: flag false and a group id other than int.MaxValue
                // leaves neither the group setting nor the server list.
                if (bIsIT5_4_0_OrAbove == true)
                {
                    oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = null;
                    oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting = null;
                    oAuthSetting.AuthDataSearch.AlternativeServerSetting = null;
                    oAuthSetting.PrintEasyAuthentication.AlternativeServerSetting = null;
                }
                else
                {
                    oAuthSetting.ServerGroupSetting = null;
                }
                // The cash expiration date is sent only when its setting flag is on.
                if (oAuthSetting.AuthMode.IsCashExpirationDateSetting == false)
                {
                    oAuthSetting.AuthMode.CashExpirationDate = null;
                }

                // Order matters here. IdPAuthSetting is first forced to "Off" when IsIWSEnable is
                // false, then set to null when bIsIT6_2_1_OrAbove is false, so the level test
                // wins.
                if (!IsIWSEnable)
                {
                    oAuthSetting.AuthMode.IdPAuthSetting = "Off";
                }

                if (!bIsIT6_2_1_OrAbove)
                {
                    oAuthSetting.AuthMode.IdPAuthSetting = null;
                    oAuthSetting.AuthMode.IdPCacheUserSetting = null;
                }

                // CloudNotification survives only when bIsIT6_2_3_OrAbove is true and
                // IdPAuthSetting is not null. With IsIWSEnable false, the value "Off" is not null,
                // so the notification is kept.
                if (!bIsIT6_2_3_OrAbove)
                {
                    oAuthSetting.AuthMode.IdPAuthPrioritySetting = null;
                    oAuthSetting.AuthMode.BillingCounter.CloudNotification = null;
                }
                else if (oAuthSetting.AuthMode.IdPAuthSetting == null)
                {
                    oAuthSetting.AuthMode.BillingCounter.CloudNotification = null;
                }

                // Post-processing order: the XML from GetSerializedXml passes through
                // appendArraySizeTag for seven list element names, then the Replace chain, then
                // appendArraySizeTag for AddressRange, and finally the empty EnableURLDestination
                // tag is removed. The chain drops the listed empty elements, strips the CommonMode
                // namespace attribute from Index, StartAddress and EndAddress, and shortens
                // Enable-prefixed names. These are plain substring replacements applied in order,
                // so EnablePrint already turns EnablePrintSend into PrintSend.
                return appendArraySizeTag(appendArraySizeTag(appendArraySizeTag(appendArraySizeTag(appendArraySizeTag(appendArraySizeTag(appendArraySizeTag(appendArraySizeTag(CXmlSerializeUtility.GetSerializedXml(oAuthSetting, typeof(CAuthSetting), MessageNamespace), "ActiveDirectoryDomainInfo"), "AuthenticationServerInfo"), "ServerGroupInfo"), "IccServerGroupInfo"), "IccServerGroupServerInfo"), "SimpleServerGroupInfo"), "SimpleServerGroupServerInfo")
                    .Replace("<ActiveDirectoryDomain />", "")
                    .Replace("<SPNEGOAuthServerName />", "")
                    .Replace("<SPNEGOAuthServerName></SPNEGOAuthServerName>", "")
                    .Replace("<AuthenticationWithPassword />", "")
                    .Replace("EnablePrint", "Print")
                    .Replace("EnableScan", "Scan")
                    .Replace("EnablePrintSend", "PrintSend")
                    .Replace("EnableCopy", "Copy")
                    .Replace("EnableFaxSend", "Fax")
                    .Replace("EnableBox", "Box")
                    .Replace("EnableScanToUsb", "ScanToUsb")
                    .Replace("EnableAddressManualInput", "AddressManualInput")
                    .Replace("EnableWebBrowser", "WebBrowser")
                    .Replace("EnableMobilePrint", "MobilePrint")
                    .Replace("EnableUsbRead", "UsbRead")
                    .Replace("EnableFileUpload", "FileUpload")
                    .Replace("EnableFileDownload", "FileDownload")
                    .Replace("<Server1UserName />", "")
                    .Replace("<Server2UserName />", "")
                    .Replace("<ReusableTime />", "")
                    .Replace("<ActiveDirectoryTimeout />", "")
                    .Replace("<BoxOperation />", "")
                    .Replace(@"<NtlmDomain />", "")
                    .Replace(@"<NdsTree />", "")
                    .Replace(@"<NdsContext />", "")
                    .Replace("<ActiveDirectoryDomainInfoList />", "")
                    .Replace("<ServerName />", "")
                    .Replace("<Index xmlns=\"CommonMode\">", "<Index>")
                    .Replace("<StartAddress xmlns=\"CommonMode\">", "<StartAddress>")
                    .Replace("<EndAddress xmlns=\"CommonMode\">", "<EndAddress>"), "AddressRange")
                    .Replace("<EnableURLDestination />", "");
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
            // Reached only after an exception in the try block.
            return "";

        }

        /// <summary>
        /// Builds an authentication-setting message carrying a server list of twenty unregistered
        /// entries, starting from a new CAuthSetting rather than device data. Sections not needed
        /// for this message are set to null before serialization. Any exception yields an empty
        /// string.
        /// </summary>
        public static string GetAuthSettingDeleteExternalServerListMessage(string MessageNamespace)
        {
            System.IO.StringWriter sw = new System.IO.StringWriter();
            CAuthSetting oAuthSetting = new CAuthSetting();

            try
            {
                // Whole sections are nulled first, then single AuthMode and ServerSetting fields.
                // AuthDataSearch is nulled here, so nothing below may read it.
                oAuthSetting.CommonMode = null;
                oAuthSetting.TrackMode = null;
                oAuthSetting.PrintEasyAuthentication = null;
                oAuthSetting.PublicUserSetting = null;
                oAuthSetting.BoxOperation = null;
                oAuthSetting.UserAndTrack = null;
                oAuthSetting.AuthMode.AssignedAuthUser = null;
                oAuthSetting.AuthMode.AuthCardIDAddition = null;
                oAuthSetting.AuthMode.AuthenticationCash = null;
                oAuthSetting.AuthMode.AuthType = null;
                oAuthSetting.AuthMode.BoxAdmin = null;
                oAuthSetting.AuthMode.CountRemoteManagement = null;
                oAuthSetting.AuthMode.DefaultAuthType = null;
                oAuthSetting.AuthMode.BillingCounter.CloudNotification = null;
                oAuthSetting.AuthMode.EnableHomeAddress = null;
                oAuthSetting.AuthMode.ListOn = null;
                oAuthSetting.AuthMode.MiddleServerUse = null;
                oAuthSetting.AuthMode.OverWriteUserInfo = null;
                oAuthSetting.AuthMode.PublicUser = null;
                oAuthSetting.AuthMode.PublicUserDefaultLogin = null;
                oAuthSetting.AuthMode.EnableURLDestination = null;
                oAuthSetting.AuthMode.NfcAuthentication = null;
                oAuthSetting.AuthMode.AuthorityPermission = null;
                oAuthSetting.AuthMode.NoBalanceJobExecution = null;
                oAuthSetting.AuthMode.BluetoothLeAuthentication = null;
                oAuthSetting.AuthMode.SendAddressLimit = null;
                oAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomain = null;
                oAuthSetting.AuthMode.ServerSetting.ActiveDirectoryDomainInfoList = null;
                oAuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket = null;
                oAuthSetting.AuthMode.ServerSetting.AuthenticationWithPassword = null;
                oAuthSetting.AuthMode.ServerSetting.DefaultActiveDirectoryDomain = null;
                oAuthSetting.AuthMode.ServerSetting.DefaultServer = null;
                // DefaultServerModifyFlag is a bool, so it is set to false instead of null.
                oAuthSetting.AuthMode.ServerSetting.DefaultServerModifyFlag = false;
                oAuthSetting.AuthMode.ServerSetting.NdsContext = null;
                oAuthSetting.AuthMode.ServerSetting.NdsTree = null;
                oAuthSetting.AuthMode.ServerSetting.NtlmDomain = null;
                oAuthSetting.AuthMode.ServerSetting.SearchAttributeAuthPermission = null;
                oAuthSetting.AuthMode.ServerSetting.ServerReconnectSetting = null;
                oAuthSetting.AuthMode.ServerSetting.ServerType = null;
                oAuthSetting.AuthMode.ServerSetting.FunctionLimit = null;
                oAuthSetting.AuthAndPrintSetting = null;
                oAuthSetting.AuthDataSearch = null;
                oAuthSetting.AuthMode.IdPAuthSetting = null;
                oAuthSetting.AuthMode.IdPAuthPrioritySetting = null;
                oAuthSetting.AuthMode.IdPCacheUserSetting = null;

                // These checks read the values a new CAuthSetting starts with and apply the same
                // rules as GetAuthSettingMessage.
                if (!oAuthSetting.StrengthenAuthSetting.IsEnable)
                {
                    oAuthSetting.StrengthenAuthSetting.DomainSetting = null;
                }
                else
                {
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount = null;
                    }
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword = null;
                    }
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName = null;
                    }
                    if (string.IsNullOrEmpty(oAuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut))
                    {
                        oAuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut = null;
                    }
                }

                // This is the same alternative-server rule as in GetAuthSettingMessage: a disabled
                // alternative drops its Detail, and a "-1" or empty selection becomes null.
                if (!oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.IsEnable)
                {
                    oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail = null;
                }
                else
                {
                    if (oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail.AlternativeServerSelect.Equals("-1")
                        | string.IsNullOrEmpty(oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail.AlternativeServerSelect))
                    {
                        oAuthSetting.AuthMode.ServerSetting.AlternativeServerSetting.Detail.AlternativeServerSelect = null;
                    }
                }

                // Replaces the server list with twenty entries, each with Entry "false". The loop
                // runs i from 1 through 20 inclusive, giving Index values "1", "2" and so on up to
                // "20".
                CAuthenticationServerInfo oServerInfo = null;
                oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = new CAuthenticationServerInfoList();
                for (int i = 1; i <= 20; i++)
                {
                    oServerInfo = new CAuthenticationServerInfo();
                    oServerInfo.Index = Convert.ToString(i);
                    oServerInfo.Entry = "false";
                    oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(oServerInfo);
                }

                if (oAuthSetting.AuthMode.IsCashExpirationDateSetting == false)
                {
                    oAuthSetting.AuthMode.CashExpirationDate = null;
                }


                // Only AuthenticationServerInfo gets the array size tag here. The replacement
                // chain is a subset of the one in GetAuthSettingMessage, without the SPNEGO,
                // namespace, AddressRange and EnableURLDestination steps.
                return appendArraySizeTag(CXmlSerializeUtility.GetSerializedXml(oAuthSetting, typeof(CAuthSetting), MessageNamespace), "AuthenticationServerInfo")
                    .Replace("<ActiveDirectoryDomain />", "")
                    .Replace("<AuthenticationWithPassword />", "")
                    .Replace("EnablePrint", "Print")
                    .Replace("EnableScan", "Scan")
                    .Replace("EnablePrintSend", "PrintSend")
                    .Replace("EnableCopy", "Copy")
                    .Replace("EnableFaxSend", "Fax")
                    .Replace("EnableBox", "Box")
                    .Replace("EnableScanToUsb", "ScanToUsb")
                    .Replace("EnableAddressManualInput", "AddressManualInput")
                    .Replace("EnableWebBrowser", "WebBrowser")
                    .Replace("EnableMobilePrint", "MobilePrint")
                    .Replace("EnableUsbRead", "UsbRead")
                    .Replace("EnableFileUpload", "FileUpload")
                    .Replace("EnableFileDownload", "FileDownload")
                    .Replace("<Server1UserName />", "")
                    .Replace("<Server2UserName />", "")
                    .Replace("<ReusableTime />", "")
                    .Replace("<ActiveDirectoryTimeout />", "")
                    .Replace("<BoxOperation />", "")
                    .Replace(@"<NtlmDomain />", "")
                    .Replace(@"<NdsTree />", "")
                    .Replace(@"<NdsContext />", "")
                    .Replace("<ActiveDirectoryDomainInfoList />", "")
                    .Replace("<ServerName />", "");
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
            return "";

        }

        /// <summary>
        /// Removes authentication servers of unsupported types and reassigns the default and alternative servers.
        /// </summary>
        /// <param name="serverSetting">
        /// 	<see cref="CServerSetting"/>
        /// </param>
        private static void normalizeAuthServerForZeusSZX0AndLater(CServerSetting serverSetting)
        {
            // typeNotSupportList collects the Index strings of entries unregistered below. It is
            // then compared with DefaultServer and AlternativeServerSelect, which hold indexes as
            // strings.
            List<string> typeNotSupportList;
            string entrydefaultserver = null;
            string entryAlternativeServer = null;

            // A null setting or a null server list leaves nothing to do.
            if (serverSetting == null)
            {
                return;
            }

            if (serverSetting.AuthenticationServerInfoList == null)
            {
                return;
            }

            typeNotSupportList = new List<string>();

            // Only registered entries (IsEntryInfo true) are examined. An NDS over TCP or
            // SecureWSD entry is unregistered in place and its index recorded, and other types
            // stay as they are.
            foreach (CAuthenticationServerInfo info in serverSetting.AuthenticationServerInfoList)
            {
                if (!info.IsEntryInfo)
                {
                    continue;
                }

                switch (info.WhatIsMyServerType())
                {
                    case CEnumDefine.AuthServerType.E_Type_NDS_over_TCP:
                        typeNotSupportList.Add(info.Index);
                        info.IsEntryInfo = false;
                        break;
                    case CEnumDefine.AuthServerType.E_Type_SecureWSD:
                        typeNotSupportList.Add(info.Index);
                        info.IsEntryInfo = false;
                        break;
                    default:
                        break;
                }
            }

            // If nothing was removed, the default and alternative selections are not changed.
            if (typeNotSupportList.Count == 0)
            {
                return;
            }

            // If the default server was removed, the first still-registered entry in list order
            // becomes the default. With none left, DefaultServer becomes null.
            if (typeNotSupportList.Contains(serverSetting.DefaultServer))
            {
                entrydefaultserver = null;
                foreach (CAuthenticationServerInfo info in (serverSetting.AuthenticationServerInfoList))
                {
                    if (info.IsEntryInfo)
                    {
                        entrydefaultserver = info.Index;
                        break;
                    }
                }
                serverSetting.DefaultServer = entrydefaultserver;
            }

            // AlternativeServerSetting
            if (serverSetting.AlternativeServerSetting.IsEnable
                && !(string.IsNullOrEmpty(serverSetting.AlternativeServerSetting.Detail.AlternativeServerSelect))
                && typeNotSupportList.Contains(serverSetting.AlternativeServerSetting.Detail.AlternativeServerSelect) == true)
            {
                // The alternative is reassigned only when it is enabled, has a selection, and that
                // selection was removed. The new alternative is the first registered entry other
                // than the new default, or null if there is none. Example: entries 1 (NDS over
                // TCP, default, alternative), 2 and 3 registered gives default "2" and alternative
                // "3".
                entryAlternativeServer = null;
                foreach (CAuthenticationServerInfo info in (serverSetting.AuthenticationServerInfoList))
                {
                    if (info.IsEntryInfo && (info.Index.Equals(serverSetting.DefaultServer) == false))
                    {
                        entryAlternativeServer = info.Index;
                        break;
                    }

                }
                
                serverSetting.AlternativeServerSetting.Detail.AlternativeServerSelect = entryAlternativeServer;
            }
        }
    }
    #endregion
}
