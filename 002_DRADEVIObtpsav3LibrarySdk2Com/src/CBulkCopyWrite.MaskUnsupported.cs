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
    /// Works out which send modes the target device accepts. Abbreviations, groups and program keys
    /// using other modes are then marked DELETE with a warning. Because edit flags are changed in
    /// place, this must run before updateTargetCount.
    /// </summary>
    private void maskNotSupportAbbr()
    {
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax;
        ArrayList arrayList = new ArrayList();
        arrayList.Add("Email");
        arrayList.Add("Ftp");
        arrayList.Add("Smb");
        arrayList.Add("Fax");
        arrayList.Add("Box");
        arrayList.Add("Ifax");
        arrayList.Add("Abbr");
        arrayList.Add("GroupAbbr");
        arrayList.Add("UniversalSend");
        arrayList.Add("None");
        arrayList.Add("");
        arrayList.Add("BoxBody");
        arrayList.Add("BoxFiery");
        arrayList.Add("SipFax");
        arrayList.Add("IPAddressFax");
        arrayList.Add("WebDav");
        // IPFaxT38 is only added for devices outside the listed model and market combinations.
        if (!(m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device())) && !(m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device()) && !m_Device.IsSparrow_2_AIO_Device() && !m_Device.IsDenebDevice() && !m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() && !m_Device.IsSparrow_1_2_SFP_Device() && !m_Device.IsSparrowBK_SFP_0())
        {
            arrayList.Add("IPFaxT38");
        }
        // Box modes are always removed, so abbreviations of those types are always deleted.
        arrayList.Remove("Box");
        arrayList.Remove("BoxBody");
        arrayList.Remove("BoxFiery");
        // Fax is dropped when the device has neither fax support nor prefix/suffix support, or
        // when it matches the listed model and market combinations.
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax && !m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix || m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device()) || m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device())
        {
            arrayList.Remove("Fax");
        }
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax || m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device()) || (m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device() || m_Device.IsSparrowDevice() || m_Device.IsSparrowBKDevice()))
        {
            arrayList.Remove("IPAddressFax");
        }
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter)
        {
            arrayList.Remove("SipFax");
        }
        // Ifax also needs an installed HDD, in addition to the support flag.
        if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax || !m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled || m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device()) || m_Device.IsOthersChinaMarketArea2() && m_Device.IsFalcon25And3Device())
        {
            arrayList.Remove("Ifax");
        }
        int num = 0;
        // Example: version 3.2 gives 300 + 2*10 = 320 and version 3.15 gives 300 + 15 = 315. A
        // single-digit minor counts as tenths, and a two-digit minor counts as hundredths.
        num = m_OapVersion.Major * 100;
        if (m_OapVersion.Minor > 9)
        {
            num += m_OapVersion.Minor;
        }
        else
        {
            num += m_OapVersion.Minor * 10;
        }
        // WebDav entries are only kept when the combined version value is 320 or more. Below that
        // they fall out of the allowed list, so any abbreviation using WebDav is marked for
        // deletion.
        if (num < 320)
        {
            arrayList.Remove("WebDav");
        }
        // With a VLAN source, the VLAN abbreviation set replaces the main one and all its flags
        // are reset to NONE. Every entry is therefore re-checked in the loop below.
        if (CAbstractMfpAccess.VLANDeviceSource)
        {
            m_Device.DeviceData.Address.AbbrCollection = m_Device.DeviceData.Address.AbbrCollectionVLAN;
            foreach (CAbbr item in m_Device.DeviceData.Address.AbbrCollection)
            {
                item.EditFlag = CEnumDefine.EEditFlag.NONE;
            }
        }
        // This set holds the numbers of deleted abbreviations, normalized through Convert.ToInt32
        // so that "007" and "7" match. The group and program key passes below compare against this
        // normalized form.
        StringCollection stringCollection = new StringCollection();
        foreach (CAbbr item2 in m_Device.DeviceData.Address.AbbrCollection)
        {
            // Only entries still flagged NONE are checked, so an entry already marked for another
            // edit is left unchanged. A SendMode missing from the allowed list (the list includes
            // "None" and the empty string) triggers deletion.
            if (item2.EditFlag == CEnumDefine.EEditFlag.NONE && !arrayList.Contains(item2.SendConfiguration.AddressInfo.SendMode))
            {
                item2.EditFlag = CEnumDefine.EEditFlag.DELETE;
                stringCollection.Add(Convert.ToInt32(item2.AbbrNo).ToString());
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), item2.Name), "W");
            }
        }
        StringCollection stringCollection2 = new StringCollection();
        // A group is deleted if any one of its members was deleted, and break stops after the
        // first match so the group is logged only once. Group member numbers are compared as
        // stored, without the Int32 normalization applied to the deleted numbers.
        foreach (CGroupAbbr item3 in m_Device.DeviceData.Address.GroupAbbrCollection)
        {
            foreach (string item4 in stringCollection)
            {
                if (item3.AbbrNoList.Contains(item4))
                {
                    item3.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    stringCollection2.Add(Convert.ToInt32(item3.GroupAbbrNo).ToString());
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportGroupAbbrNonNum"), item3.Name), "W");
                    break;
                }
            }
        }
        // Program keys run after abbreviations and groups because they may point at a deleted
        // abbreviation or group by number. Running them first would let keys survive that point at
        // removed targets.
        foreach (CProgramKey item5 in m_Device.DeviceData.Address.ProgramKeyCollection)
        {
            if (item5.EditFlag != CEnumDefine.EEditFlag.NONE)
            {
                continue;
            }
            if (!arrayList.Contains(item5.SendConfiguration.AddressInfo.SendMode))
            {
                item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeyNonNum"), item5.Name), "W");
            }
            // These checks do not stop once the key is flagged DELETE. A single key can therefore
            // collect more than one warning in the log.
            if (item5.SendConfiguration.AddressInfo.SendMode.Equals("None"))
            {
                // A key with SendMode "None" is always dropped when neither communication nor scan
                // settings are enabled. When either setting is enabled, the key is dropped only if
                // IsOverVersionCommon(51, 1) is true.
                if (!item5.IsEnableCommunicationSetting && !item5.IsEnableScanSetting)
                {
                    item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), item5.KeyNo), "W");
                }
                else if (IsOverVersionCommon(51, 1))
                {
                    item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), item5.KeyNo), "W");
                }
            }
            if (item5.SendConfiguration.AddressInfo.SendMode.Equals("Abbr") && stringCollection.Contains(Convert.ToInt32(item5.SendConfiguration.AddressInfo.AbbrNo).ToString()))
            {
                item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeAbbr"), item5.KeyNo), "W");
            }
            if (item5.SendConfiguration.AddressInfo.SendMode.Equals("GroupAbbr") && stringCollection2.Contains(Convert.ToInt32(item5.SendConfiguration.AddressInfo.GroupAbbrNo).ToString()))
            {
                item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeGroup"), item5.KeyNo), "W");
            }
        }
        // The server list is rebuilt and reassigned, and every server is kept. The only change is
        // that NdsOverTcpip servers are renamed to "Nds" when the target cannot handle them. The
        // type comparison ignores case.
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
    /// Same flow as maskNotSupportAbbr, but with a fixed, smaller set of allowed modes and no
    /// device or version checks.
    /// </summary>
    private void maskNotSupportAbbrVLAN()
    {
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax;
        _ = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax;
        ArrayList arrayList = new ArrayList();
        arrayList.Add("Email");
        arrayList.Add("Smb");
        arrayList.Add("Abbr");
        arrayList.Add("GroupAbbr");
        arrayList.Add("UniversalSend");
        arrayList.Add("None");
        arrayList.Add("");
        if (CAbstractMfpAccess.VLANDeviceSource)
        {
            m_Device.DeviceData.Address.AbbrCollection = m_Device.DeviceData.Address.AbbrCollectionVLAN;
            foreach (CAbbr item in m_Device.DeviceData.Address.AbbrCollection)
            {
                item.EditFlag = CEnumDefine.EEditFlag.NONE;
            }
        }
        StringCollection stringCollection = new StringCollection();
        foreach (CAbbr item2 in m_Device.DeviceData.Address.AbbrCollection)
        {
            if (item2.EditFlag == CEnumDefine.EEditFlag.NONE && !arrayList.Contains(item2.SendConfiguration.AddressInfo.SendMode))
            {
                item2.EditFlag = CEnumDefine.EEditFlag.DELETE;
                stringCollection.Add(Convert.ToInt32(item2.AbbrNo).ToString());
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), item2.Name), "W");
            }
        }
        StringCollection stringCollection2 = new StringCollection();
        foreach (CGroupAbbr item3 in m_Device.DeviceData.Address.GroupAbbrCollection)
        {
            foreach (string item4 in stringCollection)
            {
                if (item3.AbbrNoList.Contains(item4))
                {
                    item3.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    stringCollection2.Add(Convert.ToInt32(item3.GroupAbbrNo).ToString());
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportGroupAbbrNonNum"), item3.Name), "W");
                    break;
                }
            }
        }
        foreach (CProgramKey item5 in m_Device.DeviceData.Address.ProgramKeyCollection)
        {
            if (item5.EditFlag != CEnumDefine.EEditFlag.NONE)
            {
                continue;
            }
            if (!arrayList.Contains(item5.SendConfiguration.AddressInfo.SendMode))
            {
                item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeyNonNum"), item5.Name), "W");
            }
            if (item5.SendConfiguration.AddressInfo.SendMode.Equals("None"))
            {
                if (!item5.IsEnableCommunicationSetting && !item5.IsEnableScanSetting)
                {
                    item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), item5.KeyNo), "W");
                }
                else if (IsOverVersionCommon(51, 1))
                {
                    item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                    myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeNone"), item5.KeyNo), "W");
                }
            }
            if (item5.SendConfiguration.AddressInfo.SendMode.Equals("Abbr") && stringCollection.Contains(Convert.ToInt32(item5.SendConfiguration.AddressInfo.AbbrNo).ToString()))
            {
                item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeAbbr"), item5.KeyNo), "W");
            }
            if (item5.SendConfiguration.AddressInfo.SendMode.Equals("GroupAbbr") && stringCollection2.Contains(Convert.ToInt32(item5.SendConfiguration.AddressInfo.GroupAbbrNo).ToString()))
            {
                item5.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportProgramKeySendModeGroup"), item5.KeyNo), "W");
            }
        }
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
    /// Runs only for Zeus5_2nd. Each group is rebuilt to hold a single kind of member. If any
    /// member is a fax abbreviation, only fax members are kept and SendGroup becomes "Fax".
    /// Otherwise only email members are kept and SendGroup becomes "Scan". Any dropped member
    /// produces a warning, but the group itself is never marked for deletion.
    /// </summary>
    private void maskNotSupportGroupAbbr()
    {
        if (!IsZeus5_2nd(m_Device.SysObjectId))
        {
            return;
        }
        StringCollection stringCollection = new StringCollection();
        StringCollection stringCollection2 = new StringCollection();
        foreach (CAbbr item in m_Device.DeviceData.Address.AbbrCollection)
        {
            if (IsFaxAddress(item))
            {
                stringCollection.Add(Convert.ToInt32(item.AbbrNo).ToString());
            }
            else if (IsEmailddress(item))
            {
                stringCollection2.Add(Convert.ToInt32(item.AbbrNo).ToString());
            }
        }
        bool flag = false;
        foreach (CGroupAbbr item2 in m_Device.DeviceData.Address.GroupAbbrCollection)
        {
            flag = false;
            foreach (string item3 in item2.AbbrNoList)
            {
                if (stringCollection.Contains(item3))
                {
                    flag = true;
                    break;
                }
            }
            // A copy is iterated because AbbrNoList is cleared and refilled inside the loop. If no
            // member qualifies, SendGroup keeps its earlier value and the list ends up empty.
            CAbbrNoList cAbbrNoList = item2.AbbrNoList.Copy();
            item2.AbbrNoList.Clear();
            bool flag2 = true;
            foreach (string item4 in cAbbrNoList)
            {
                if (flag)
                {
                    if (stringCollection.Contains(item4))
                    {
                        item2.AbbrNoList.Add(item4);
                        item2.SendGroup = "Fax";
                    }
                    else
                    {
                        flag2 = false;
                    }
                }
                else if (stringCollection2.Contains(item4))
                {
                    item2.AbbrNoList.Add(item4);
                    item2.SendGroup = "Scan";
                }
                else
                {
                    flag2 = false;
                }
            }
            if (!flag2)
            {
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportGroupAbbrNonNum"), item2.Name), "W");
            }
        }
    }

    /// <summary>
    /// Returns false instead of throwing when anything along the chain is null. The match is exact
    /// and case-sensitive.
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
    /// Runs only for Zeus5_2nd. Fax send is capped at "BlackOnly" for existing users, tracks and,
    /// when enabled, the public user. Both an enabled IsEnableFaxSend and an "All" value end up as
    /// "BlackOnly".
    /// </summary>
    private void updateFunctionLimitZeus5_2nd()
    {
        if (!IsZeus5_2nd(m_Device.SysObjectId))
        {
            return;
        }
        for (int i = 0; i <= m_Device.DeviceData.Authentication.UserCollection.Count - 1; i++)
        {
            if (m_Device.DeviceData.Authentication.UserCollection[i].IsExist())
            {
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
    /// Only entries still flagged NONE are checked, so entries flagged for another edit keep that
    /// flag.
    /// </summary>
    private void deleteUserNotSupportedByV4()
    {
        foreach (CUserInfo item in m_Device.DeviceData.Authentication.UserCollection)
        {
            if (item.EditFlag == CEnumDefine.EEditFlag.NONE && !isUserSupportedByV4(item))
            {
                item.EditFlag = CEnumDefine.EEditFlag.DELETE;
                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAuth"), item.AuthUserSetting.UserName), "W");
            }
        }
    }

    private static bool isUserSupportedByV4(CUserInfo user)
    {
        // The limit is measured in UTF-8 bytes, not characters. For example, 33 three-byte
        // characters come to 99 bytes and are rejected, while 96 ASCII characters are accepted. A
        // null UserName throws here.
        if (System.Text.Encoding.UTF8.GetByteCount(user.AuthUserSetting.UserName) > 96)
        {
            return false;
        }
        return true;
    }

    /// <summary>
    /// The counters are incremented and never reset in this method, so calling it more than once
    /// over-counts. Only entries still flagged NONE count as targets.
    /// </summary>
    private void updateTargetCount()
    {
        if (m_WriteAddress)
        {
            foreach (CAbbr item in m_Device.DeviceData.Address.AbbrCollection)
            {
                if (item.EditFlag == CEnumDefine.EEditFlag.NONE)
                {
                    m_nAbbrTargetCount++;
                }
            }
            foreach (CGroupAbbr item2 in m_Device.DeviceData.Address.GroupAbbrCollection)
            {
                if (item2.EditFlag == CEnumDefine.EEditFlag.NONE)
                {
                    m_nGroupAbbrTargetCount++;
                }
            }
            foreach (CProgramKey item3 in m_Device.DeviceData.Address.ProgramKeyCollection)
            {
                if (item3.EditFlag == CEnumDefine.EEditFlag.NONE)
                {
                    m_nProgramKeyTargetCount++;
                }
            }
        }
        if (!m_WriteAuthentication)
        {
            return;
        }
        foreach (CTrackInfo item4 in m_Device.DeviceData.Authentication.TrackCollection)
        {
            if (item4.EditFlag == CEnumDefine.EEditFlag.NONE)
            {
                m_nTrackTargetCount++;
            }
        }
        // Auth data is counted once per user, even when the user has both biometric and card data.
        // Data of a kind the device does not support is not counted.
        bool flag = isSupportAuthDeviceBiometric();
        bool flag2 = isSupportAuthDeviceCard();
        foreach (CUserInfo item5 in m_Device.DeviceData.Authentication.UserCollection)
        {
            if (item5.EditFlag == CEnumDefine.EEditFlag.NONE)
            {
                m_nUserTargetCount++;
                if ((flag && "Exist".Equals(item5.AuthUserSetting.BiometricAuthData)) || (flag2 && "Exist".Equals(item5.AuthUserSetting.CardAuthData)))
                {
                    m_nUserAuthDataTargetCount++;
                }
            }
        }
    }
}
