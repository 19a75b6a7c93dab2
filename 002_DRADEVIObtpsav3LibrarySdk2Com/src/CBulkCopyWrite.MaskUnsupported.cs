/*
 * Prunes and adjusts device data in memory before a bulk write, so that entries the target device
 * cannot accept are flagged for deletion or rewritten, with a warning logged for each. The masking
 * methods build a set of accepted send modes and flag one-touch entries (abbrs) whose send mode
 * falls outside it. Deletions then cascade: group entries containing a deleted abbr number, and
 * program keys pointing at a deleted abbr or group, are flagged in turn. Other helpers regroup
 * mixed group members, narrow fax-send limits, and drop users with over-long names.
 * updateTargetCount then tallies what is still flagged NONE, so it gives the intended totals only
 * when run after the masking steps.
 */
using System;
using System.Collections;
using System.Collections.Specialized;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com;

public partial class CBulkCopyWrite : CAbstractMfpAccess
{
    /// <summary>
    /// Works in four stages that depend on each other's output: build the accepted send-mode list,
    /// flag abbrs and collect their numbers, flag the groups and program keys that refer to those
    /// numbers, then rewrite the authentication server list.
    /// </summary>
    private void maskNotSupportAbbr()
    {
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax;
        // Starts from the full set of send modes, then adds or removes entries according to device
        // model, market area, installed options and OAP version.
        ArrayList supportedSendModes = new ArrayList();
        supportedSendModes.Add("Email");
        supportedSendModes.Add("Ftp");
        supportedSendModes.Add("Smb");
        supportedSendModes.Add("Fax");
        supportedSendModes.Add("Box");
        supportedSendModes.Add("Ifax");
        supportedSendModes.Add("Abbr");
        supportedSendModes.Add("GroupAbbr");
        supportedSendModes.Add("UniversalSend");
        supportedSendModes.Add("None");
        supportedSendModes.Add("");
        supportedSendModes.Add("BoxBody");
        supportedSendModes.Add("BoxFiery");
        supportedSendModes.Add("SipFax");
        supportedSendModes.Add("IPAddressFax");
        supportedSendModes.Add("WebDav");
        // IPFaxT38 is accepted only when the device matches none of the listed model and
        // market-area combinations.
        if (!(m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device())) && !(m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device()) && !m_Device.IsSparrow_2_AIO_Device() && !m_Device.IsDenebDevice() && !m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() && !m_Device.IsSparrow_1_2_SFP_Device() && !m_Device.IsSparrowBK_SFP_0())
        {
            supportedSendModes.Add("IPFaxT38");
        }
        // The three box modes are removed whatever the device, so abbrs and program keys using
        // them are always flagged below.
        supportedSendModes.Remove("Box");
        supportedSendModes.Remove("BoxBody");
        supportedSendModes.Remove("BoxFiery");
        // Fax is dropped when the device has neither fax support nor prefix/suffix connection, or
        // when it is one of the two market-area and model combinations also checked for IPFaxT38.
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax && !m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix || m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device()) || m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device())
        {
            supportedSendModes.Remove("Fax");
        }
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax || m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device()) || (m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device() || m_Device.IsSparrowDevice() || m_Device.IsSparrowBKDevice()))
        {
            supportedSendModes.Remove("IPAddressFax");
        }
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter)
        {
            supportedSendModes.Remove("SipFax");
        }
        // Internet fax also needs an installed hard disk; without one, Ifax is dropped even when
        // the support flag is set.
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax || !m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled || m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device()) || m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device())
        {
            supportedSendModes.Remove("Ifax");
        }
        // Folds the OAP version into one comparable number: Major times 100, plus Minor itself
        // when it has two digits, or Minor times 10 when it has one. For example 3.2 gives 300 +
        // 20 = 320, while 3.15 gives 300 + 15 = 315.
        int oapVersionValue = 0;
        oapVersionValue = m_OapVersion.Major * 100;
        if (m_OapVersion.Minor > 9)
        {
            oapVersionValue += m_OapVersion.Minor;
        }
        else
        {
            oapVersionValue += m_OapVersion.Minor * 10;
        }
        // Versions below 320 (such as 3.15 or 3.1) lose WebDav; 3.2 and above keep it.
        if (oapVersionValue < 320)
        {
            supportedSendModes.Remove("WebDav");
        }
        // With a VLAN source, the VLAN abbr collection replaces the main one and every flag is
        // reset to NONE, so each VLAN entry goes through the filter below.
        if (CAbstractMfpAccess.VLANDeviceSource)
        {
            m_Device.DeviceData.Address.AbbrCollection = m_Device.DeviceData.Address.AbbrCollectionVLAN;
            foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
            {
                abbr.EditFlag = CEnumDefine.EEditFlag.NONE;
            }
        }
        // Only entries still flagged NONE are checked, so entries already marked for another
        // action keep their flag. Numbers are stored through Convert.ToInt32, so a value such as
        // "007" becomes "7"; the group and program-key checks below look them up in this form.
        StringCollection deletedAbbrNos = new StringCollection();
        foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
        {
            if (abbr.EditFlag == CEnumDefine.EEditFlag.NONE && !supportedSendModes.Contains(abbr.SendConfiguration.AddressInfo.SendMode))
            {
                abbr.EditFlag = CEnumDefine.EEditFlag.DELETE;
                deletedAbbrNos.Add(Convert.ToInt32(abbr.AbbrNo).ToString());
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), abbr.Name), "W");
            }
        }
        // A group is flagged once, on the first deleted number found among its members; the break
        // stops a second flag, record and log entry for the same group.
        StringCollection deletedGroupAbbrNos = new StringCollection();
        foreach (CGroupAbbr groupAbbr in m_Device.DeviceData.Address.GroupAbbrCollection)
        {
            foreach (string deletedAbbrNo in deletedAbbrNos)
            {
                if (groupAbbr.AbbrNoList.Contains(deletedAbbrNo))
                {
                    groupAbbr.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    deletedGroupAbbrNos.Add(Convert.ToInt32(groupAbbr.GroupAbbrNo).ToString());
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportGroupAbbrNonNum"), groupAbbr.Name), "W");
                    break;
                }
            }
        }
        // Keys flagged before this loop are skipped, but the checks inside are independent ifs, so
        // one key can be flagged and logged by more than one of them.
        foreach (CProgramKey programKey in m_Device.DeviceData.Address.ProgramKeyCollection)
        {
            if (programKey.EditFlag != CEnumDefine.EEditFlag.NONE)
            {
                continue;
            }
            if (!supportedSendModes.Contains(programKey.SendConfiguration.AddressInfo.SendMode))
            {
                programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeyNonNum"), programKey.Name), "W");
            }
            // A key with send mode None is deleted when neither communication nor scan settings
            // are enabled; otherwise it is deleted only when IsOverVersionCommon(51, 1) returns
            // true.
            if (programKey.SendConfiguration.AddressInfo.SendMode.Equals("None"))
            {
                if (!programKey.IsEnableCommunicationSetting && !programKey.IsEnableScanSetting)
                {
                    programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), programKey.KeyNo), "W");
                }
                else if (IsOverVersionCommon(51, 1))
                {
                    programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), programKey.KeyNo), "W");
                }
            }
            // Relies on deletedAbbrNos from the abbr pass above: a key that sends to a removed
            // abbr would otherwise point at nothing.
            if (programKey.SendConfiguration.AddressInfo.SendMode.Equals("Abbr") && deletedAbbrNos.Contains(Convert.ToInt32(programKey.SendConfiguration.AddressInfo.AbbrNo).ToString()))
            {
                programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeAbbr"), programKey.KeyNo), "W");
            }
            // Same cascade for groups, using deletedGroupAbbrNos from the group pass.
            if (programKey.SendConfiguration.AddressInfo.SendMode.Equals("GroupAbbr") && deletedGroupAbbrNos.Contains(Convert.ToInt32(programKey.SendConfiguration.AddressInfo.GroupAbbrNo).ToString()))
            {
                programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeGroup"), programKey.KeyNo), "W");
            }
        }
        // Rebuilds the server list without dropping anything: every entry is added, and only the
        // server type of NDS-over-TCP/IP entries may change.
        CAuthenticationServerInfoList cAuthenticationServerInfoList = new CAuthenticationServerInfoList();
        foreach (CAuthenticationServerInfo authenticationServerInfo in m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList)
        {
            // ToUpper makes the match case-insensitive, so "NdsOverTcpip" and "NDSOVERTCPIP" both
            // qualify.
            if (authenticationServerInfo.ServerType.ToUpper().Equals("NDSOVERTCPIP"))
            {
                // On devices without NDS over TCP/IP support, such servers are downgraded to plain
                // "Nds" rather than removed.
                if (!IsSupportNdsoverTcpip())
                {
                    authenticationServerInfo.ServerType = "Nds";
                }
                cAuthenticationServerInfoList.Add(authenticationServerInfo);
            }
            else
            {
                cAuthenticationServerInfoList.Add(authenticationServerInfo);
            }
        }
        // The new list holds the same entry objects as the old one, including any whose type was
        // changed above.
        m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = cAuthenticationServerInfoList;
    }

    /// <summary>
    /// Same pipeline as maskNotSupportAbbr with a fixed, narrower list of accepted send modes:
    /// nothing is added or removed by model, options or OAP version, so fax, FTP, box and WebDav
    /// entries are always flagged.
    /// </summary>
    private void maskNotSupportAbbrVLAN()
    {
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax;
        ArrayList supportedSendModes = new ArrayList();
        supportedSendModes.Add("Email");
        supportedSendModes.Add("Smb");
        supportedSendModes.Add("Abbr");
        supportedSendModes.Add("GroupAbbr");
        supportedSendModes.Add("UniversalSend");
        supportedSendModes.Add("None");
        supportedSendModes.Add("");
        // VLAN entries replace the main abbr collection and have their flags reset, so all of them
        // are evaluated.
        if (CAbstractMfpAccess.VLANDeviceSource)
        {
            m_Device.DeviceData.Address.AbbrCollection = m_Device.DeviceData.Address.AbbrCollectionVLAN;
            foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
            {
                abbr.EditFlag = CEnumDefine.EEditFlag.NONE;
            }
        }
        // Numbers are normalised through Convert.ToInt32 so the group and program-key lookups
        // below compare like with like.
        StringCollection deletedAbbrNos = new StringCollection();
        foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
        {
            if (abbr.EditFlag == CEnumDefine.EEditFlag.NONE && !supportedSendModes.Contains(abbr.SendConfiguration.AddressInfo.SendMode))
            {
                abbr.EditFlag = CEnumDefine.EEditFlag.DELETE;
                deletedAbbrNos.Add(Convert.ToInt32(abbr.AbbrNo).ToString());
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), abbr.Name), "W");
            }
        }
        // The break keeps each group flagged, recorded and logged only once even if it holds
        // several deleted members.
        StringCollection deletedGroupAbbrNos = new StringCollection();
        foreach (CGroupAbbr groupAbbr in m_Device.DeviceData.Address.GroupAbbrCollection)
        {
            foreach (string deletedAbbrNo in deletedAbbrNos)
            {
                if (groupAbbr.AbbrNoList.Contains(deletedAbbrNo))
                {
                    groupAbbr.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    deletedGroupAbbrNos.Add(Convert.ToInt32(groupAbbr.GroupAbbrNo).ToString());
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportGroupAbbrNonNum"), groupAbbr.Name), "W");
                    break;
                }
            }
        }
        // Flags set earlier in this loop do not stop later checks, so one key may be logged more
        // than once.
        foreach (CProgramKey programKey in m_Device.DeviceData.Address.ProgramKeyCollection)
        {
            if (programKey.EditFlag != CEnumDefine.EEditFlag.NONE)
            {
                continue;
            }
            if (!supportedSendModes.Contains(programKey.SendConfiguration.AddressInfo.SendMode))
            {
                programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeyNonNum"), programKey.Name), "W");
            }
            // None-mode keys are removed when both settings are off, or otherwise when
            // IsOverVersionCommon(51, 1) returns true.
            if (programKey.SendConfiguration.AddressInfo.SendMode.Equals("None"))
            {
                if (!programKey.IsEnableCommunicationSetting && !programKey.IsEnableScanSetting)
                {
                    programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), programKey.KeyNo), "W");
                }
                else if (IsOverVersionCommon(51, 1))
                {
                    programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), programKey.KeyNo), "W");
                }
            }
            // Depends on the abbr and group passes having filled the deleted-number lists first.
            if (programKey.SendConfiguration.AddressInfo.SendMode.Equals("Abbr") && deletedAbbrNos.Contains(Convert.ToInt32(programKey.SendConfiguration.AddressInfo.AbbrNo).ToString()))
            {
                programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeAbbr"), programKey.KeyNo), "W");
            }
            if (programKey.SendConfiguration.AddressInfo.SendMode.Equals("GroupAbbr") && deletedGroupAbbrNos.Contains(Convert.ToInt32(programKey.SendConfiguration.AddressInfo.GroupAbbrNo).ToString()))
            {
                programKey.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeGroup"), programKey.KeyNo), "W");
            }
        }
        // Keeps every server; only unsupported NDS-over-TCP/IP entries are retyped to "Nds".
        CAuthenticationServerInfoList cAuthenticationServerInfoList = new CAuthenticationServerInfoList();
        foreach (CAuthenticationServerInfo authenticationServerInfo in m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList)
        {
            if (authenticationServerInfo.ServerType.ToUpper().Equals("NDSOVERTCPIP"))
            {
                if (!IsSupportNdsoverTcpip())
                {
                    authenticationServerInfo.ServerType = "Nds";
                }
                cAuthenticationServerInfoList.Add(authenticationServerInfo);
            }
            else
            {
                cAuthenticationServerInfoList.Add(authenticationServerInfo);
            }
        }
        m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList = cAuthenticationServerInfoList;
    }

    /// <summary>
    /// Instead of deleting groups, trims each one to a single kind of member: fax members if any
    /// exist, otherwise email members. It changes no EditFlag and applies only when IsZeus5_2nd is
    /// true for the device's SysObjectId.
    /// </summary>
    private void maskNotSupportGroupAbbr()
    {
        if (!IsZeus5_2nd(m_Device.SysObjectId))
        {
            return;
        }
        // Abbr numbers are normalised through Convert.ToInt32; an abbr that is neither fax nor
        // email lands in neither list.
        StringCollection faxAbbrNos = new StringCollection();
        StringCollection emailAbbrNos = new StringCollection();
        foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
        {
            if (IsFaxAddress(abbr))
            {
                faxAbbrNos.Add(Convert.ToInt32(abbr.AbbrNo).ToString());
            }
            else if (IsEmailddress(abbr))
            {
                emailAbbrNos.Add(Convert.ToInt32(abbr.AbbrNo).ToString());
            }
        }
        bool hasFaxMember = false;
        foreach (CGroupAbbr groupAbbr in m_Device.DeviceData.Address.GroupAbbrCollection)
        {
            // Reset for each group, so one group's fax member does not affect the next group.
            hasFaxMember = false;
            foreach (string abbrNo in groupAbbr.AbbrNoList)
            {
                if (faxAbbrNos.Contains(abbrNo))
                {
                    hasFaxMember = true;
                    break;
                }
            }
            // Iterates a copy because the group's own list is cleared and refilled inside the
            // loop.
            CAbbrNoList cAbbrNoList = groupAbbr.AbbrNoList.Copy();
            groupAbbr.AbbrNoList.Clear();
            bool allMembersKept = true;
            // Example: members 1 (fax), 2 (email) and 3 (FTP) give a group holding only 1 with
            // SendGroup "Fax", and a warning. Members 2 and 3 give a group holding only 2 with
            // SendGroup "Scan". If nothing is kept, the list ends empty and SendGroup keeps its
            // old value.
            foreach (string memberNo in cAbbrNoList)
            {
                if (hasFaxMember)
                {
                    if (faxAbbrNos.Contains(memberNo))
                    {
                        groupAbbr.AbbrNoList.Add(memberNo);
                        groupAbbr.SendGroup = "Fax";
                    }
                    else
                    {
                        allMembersKept = false;
                    }
                }
                else if (emailAbbrNos.Contains(memberNo))
                {
                    groupAbbr.AbbrNoList.Add(memberNo);
                    groupAbbr.SendGroup = "Scan";
                }
                else
                {
                    allMembersKept = false;
                }
            }
            // One warning per group that lost at least one member; groups left unchanged are not
            // logged.
            if (!allMembersKept)
            {
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportGroupAbbrNonNum"), groupAbbr.Name), "W");
            }
        }
    }

    /// <summary>
    /// Walks the chain from entry to send mode, returning false on the first null link, so a partly
    /// built entry never throws here. The match is exact and case-sensitive.
    /// </summary>
    public static bool IsFaxAddress(CAbbr target)
    {
        if (target == null)
        {
            return false;
        }
        if (target.SendConfiguration == null)
        {
            return false;
        }
        if (target.SendConfiguration.AddressInfo == null)
        {
            return false;
        }
        if (target.SendConfiguration.AddressInfo.SendMode == null)
        {
            return false;
        }
        if (target.SendConfiguration.AddressInfo.SendMode == "Fax")
        {
            return true;
        }
        return false;
    }

    /// <summary>
    /// Same null-safe walk as IsFaxAddress, matching the send mode "Email" exactly.
    /// </summary>
    public static bool IsEmailddress(CAbbr target)
    {
        if (target == null)
        {
            return false;
        }
        if (target.SendConfiguration == null)
        {
            return false;
        }
        if (target.SendConfiguration.AddressInfo == null)
        {
            return false;
        }
        if (target.SendConfiguration.AddressInfo.SendMode == null)
        {
            return false;
        }
        if (target.SendConfiguration.AddressInfo.SendMode == "Email")
        {
            return true;
        }
        return false;
    }

    /// <summary>
    /// On IsZeus5_2nd devices, narrows fax-send permission to "BlackOnly" for every existing user,
    /// every existing track and, when enabled, the public user.
    /// </summary>
    private void updateFunctionLimitZeus5_2nd()
    {
        if (!IsZeus5_2nd(m_Device.SysObjectId))
        {
            return;
        }
        for (int i = 0; i <= m_Device.DeviceData.Authentication.UserCollection.Count - 1; i++)
        {
            // Entries for which IsExist is false are left as they are.
            if (m_Device.DeviceData.Authentication.UserCollection[i].IsExist())
            {
                // An enabled fax-send flag forces "BlackOnly"; a value of "All" is also narrowed
                // to "BlackOnly". Any other value is left as it is when the flag is off.
                if (m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.IsEnableFaxSend)
                {
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
                }
                if (m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableFaxSend2 == "All")
                {
                    m_Device.DeviceData.Authentication.UserCollection[i].AuthUserSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
                }
            }
        }
        for (int j = 0; j <= m_Device.DeviceData.Authentication.TrackCollection.Count - 1; j++)
        {
            if (m_Device.DeviceData.Authentication.TrackCollection[j].IsExist())
            {
                if (m_Device.DeviceData.Authentication.TrackCollection[j].TrackSetting.FunctionLimit.IsEnableFaxSend)
                {
                    m_Device.DeviceData.Authentication.TrackCollection[j].TrackSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
                }
                if (m_Device.DeviceData.Authentication.TrackCollection[j].TrackSetting.FunctionLimit.EnableFaxSend2 == "All")
                {
                    m_Device.DeviceData.Authentication.TrackCollection[j].TrackSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
                }
            }
        }
        // The public user's limits are touched only when public-user mode is on.
        if (m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser)
        {
            if (m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableFaxSend)
            {
                m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
            }
            if (m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2 == "All")
            {
                m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2 = "BlackOnly";
            }
        }
    }

    /// <summary>
    /// Only users still flagged NONE are checked, so users already marked for another action keep
    /// their flag.
    /// </summary>
    private void deleteUserNotSupportedByV4()
    {
        foreach (CUserInfo user in m_Device.DeviceData.Authentication.UserCollection)
        {
            if (user.EditFlag == CEnumDefine.EEditFlag.NONE && !isUserSupportedByV4(user))
            {
                user.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAuth"), user.AuthUserSetting.UserName), "W");
            }
        }
    }

    /// <summary>
    /// The limit is 96 bytes in UTF-8, not 96 characters: 96 ASCII letters pass, but 40 characters
    /// of three bytes each (120 bytes) fail. A null user name makes GetByteCount throw
    /// ArgumentNullException.
    /// </summary>
    private static bool isUserSupportedByV4(CUserInfo user)
    {
        if (System.Text.Encoding.UTF8.GetByteCount(user.AuthUserSetting.UserName) > 96)
        {
            return false;
        }
        return true;
    }

    /// <summary>
    /// Adds to the existing counter fields without resetting them, and counts only entries still
    /// flagged NONE, so it must run after the masking steps to leave deleted entries out.
    /// </summary>
    private void updateTargetCount()
    {
        if (m_WriteAddress)
        {
            foreach (CAbbr abbr in m_Device.DeviceData.Address.AbbrCollection)
            {
                if (abbr.EditFlag == CEnumDefine.EEditFlag.NONE)
                {
                    m_nAbbrTargetCount++;
                }
            }
            foreach (CGroupAbbr groupAbbr in m_Device.DeviceData.Address.GroupAbbrCollection)
            {
                if (groupAbbr.EditFlag == CEnumDefine.EEditFlag.NONE)
                {
                    m_nGroupAbbrTargetCount++;
                }
            }
            foreach (CProgramKey programKey in m_Device.DeviceData.Address.ProgramKeyCollection)
            {
                if (programKey.EditFlag == CEnumDefine.EEditFlag.NONE)
                {
                    m_nProgramKeyTargetCount++;
                }
            }
        }
        // When authentication is not being written, track, user and auth-data counts are left
        // unchanged.
        if (!m_WriteAuthentication)
        {
            return;
        }
        foreach (CTrackInfo track in m_Device.DeviceData.Authentication.TrackCollection)
        {
            if (track.EditFlag == CEnumDefine.EEditFlag.NONE)
            {
                m_nTrackTargetCount++;
            }
        }
        // Support checks run once, outside the loop, and are reused for each user.
        bool supportsBiometric = isSupportAuthDeviceBiometric();
        bool supportsCard = isSupportAuthDeviceCard();
        foreach (CUserInfo user in m_Device.DeviceData.Authentication.UserCollection)
        {
            if (user.EditFlag == CEnumDefine.EEditFlag.NONE)
            {
                m_nUserTargetCount++;
                // A user counts once even with both biometric and card data present;
                // "Exist".Equals stays false rather than throwing when the data field is null.
                if ((supportsBiometric && "Exist".Equals(user.AuthUserSetting.BiometricAuthData)) || (supportsCard && "Exist".Equals(user.AuthUserSetting.CardAuthData)))
                {
                    m_nUserAuthDataTargetCount++;
                }
            }
        }
    }
}
