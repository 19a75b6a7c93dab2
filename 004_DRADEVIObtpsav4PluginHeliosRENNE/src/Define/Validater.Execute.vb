' Routes device setting objects to their validators through overloaded Shared Execute and Executes
' functions, covering address, user authentication, network, and permanent device settings. Most
' overloads delegate in one line to a routine under Valid and pass it the matching definition
' table from the imported defines. The group abbreviation, program page name and Bonjour overloads
' instead check fields themselves with chkDefineItem, after clearing the shared ErrorLists. The
' LDAP and fax overloads first reload definitions held in shared fields when the device model or
' fax market area differs from the cached one. Because all members are Shared, ErrorLists and
' those loaded definitions are shared by every caller, and their contents depend on the order of
' calls.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Utilitys
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Define
    Partial Public Class Validater

        ''' <summary>
        ''' Checks an address abbreviation against DefAddress_Abbr; IsPrefixSuffix is passed through
        ''' unchanged, so the result comes entirely from Valid.Address.Abbr.Valid.
        ''' </summary>
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.Address.CAbbr, ByVal IsPrefixSuffix As Boolean) As Boolean
            Return Valid.Address.Abbr.Valid(objCheckObject, DefAddress_Abbr, IsPrefixSuffix)
        End Function
        ''' <summary>Group number, name and search key of a group; stops at the first failure.</summary>
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.Address.CGroupAbbr) As Boolean
            ' Clearing first means ErrorLists, read after this call, starts from this check
            ' instead of carrying entries from an earlier validation.
            ErrorLists.Clear()
            ' The fields are checked in a fixed order: number, name, then search key. The first
            ' failure returns at once. For example, when GroupAbbrNo fails, neither Name nor
            ' SearchKey is evaluated.
            If Not chkDefineItem(objCheckObject.GroupAbbrNo, DefAddress_GroupAbbr.GroupAbbrNo) Then Return False
            If Not chkDefineItem(objCheckObject.Name, DefAddress_GroupAbbr.Name) Then Return False
            ' The search key is checked against the definition entry named Furigana.
            If Not chkDefineItem(objCheckObject.SearchKey, DefAddress_GroupAbbr.Furigana) Then Return False
            ' This is reached only when all three chkDefineItem calls returned True.
            Return True
        End Function
        ''' <summary>Name of a program page.</summary>
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.Address.Parameter.CProgramPageName) As Boolean
            ErrorLists.Clear()
            ' The page name is the only field checked, so the result is exactly chkDefineItem's
            ' verdict on it.
            Return chkDefineItem(objCheckObject.Name, DefAddress_PageNameList.Name)
        End Function

        ''' <summary>
        ''' CanUseFilter is forwarded to the auth setting validator along with DefAuth_AuthSetting;
        ''' this overload adds no logic of its own.
        ''' </summary>
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.CAuthSetting, ByVal CanUseFilter As Boolean) As Boolean
            Return Valid.UserAuth.AuthSetting.Valid(objCheckObject, DefAuth_AuthSetting, CanUseFilter)
        End Function
        ''' <summary>
        ''' The surrounding auth setting is passed together with the track setting, so the track
        ''' check can depend on it. Callers must supply both objects.
        ''' </summary>
        Public Shared Function Execute(ByVal objAuthSetting As V719.Device.UserAuth.CAuthSetting, ByVal objCheckObject As V719.Device.UserAuth.Parameter.CTrackSetting) As Boolean
            Return Valid.UserAuth.TrackSetting.Valid(objAuthSetting, objCheckObject, DefAuth_TrackSetting)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CTrackCounter) As Boolean
            Return Valid.UserAuth.TrackCounter.Valid(objCheckObject, DefAuth_TrackCounter)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CAuthUserSetting) As Boolean
            Return Valid.UserAuth.AuthUserSetting.Valid(objCheckObject, DefAuth_AuthUserSetting)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CAuthCounter) As Boolean
            Return Valid.UserAuth.AuthCounter.Valid(objCheckObject, DefAuth_AuthCounter)
        End Function
        ''' <summary>
        ''' The card information write setting is validated with a second object, a CAuthDataSearch,
        ''' and with the DefAuth_AuthDataSearch table rather than a table of its own.
        ''' </summary>
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CCardInformationWriteSetting, ByVal objConditionCheck As V719.Device.UserAuth.Parameter.CAuthDataSearch) As Boolean
            Return Valid.UserAuth.CardInformationWriteSetting.Valid(objCheckObject, objConditionCheck, DefAuth_AuthDataSearch)
        End Function
        ''' <summary>
        ''' A CAuthMode is routed to the AuthCashExpirationDateSetting validator under
        ''' DevicePermanentSetting, using DefAuth_CashExpirationDate. Its validator lives outside
        ''' the UserAuth group, unlike its neighbours.
        ''' </summary>
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CAuthMode) As Boolean
            Return Valid.DevicePermanentSetting.AuthCashExpirationDateSetting.Valids(objCheckObject, DefAuth_CashExpirationDate)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Boolean
            ' Server info and server setting (the next overload) both go to
            ' AuthenticationServerInfo.Valid. The Valid overload chosen by argument type, and the
            ' table passed, decide which check runs.
            Return Valid.UserAuth.AuthenticationServerInfo.Valid(objCheckObject, DefAuth_AuthSettingServerInfo)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CServerSetting, ByVal IsCheckServerReconnect As Boolean) As Boolean
            ' IsCheckServerReconnect is forwarded to decide how the validator treats reconnect
            ' settings; DefAuth_ServerSetting supplies the limits.
            Return Valid.UserAuth.AuthenticationServerInfo.Valid(objCheckObject, DefAuth_ServerSetting, IsCheckServerReconnect)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo, ByVal IsCheckServerDownLimitSettingInfo As Boolean) As Boolean
            ' This is the only auth overload here that passes no definition table; only the object
            ' and the flag reach the validator.
            Return Valid.UserAuth.ServerDownLimitSettingInfo.Valid(objCheckObject, IsCheckServerDownLimitSettingInfo)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CServerGroupInfo) As Boolean
            Return Valid.UserAuth.ServerGroupInfo.Valid(objCheckObject, DefAuth_ServerSettingGroupInfo)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Boolean
            Return Valid.UserAuth.SimpleServerGroupInfo.Valid(objCheckObject, DefAuth_SimpleServerGroupInfo)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Boolean
            Return Valid.UserAuth.SimpleServerGroupServerInfo.Valid(objCheckObject, DefAuth_SimpleServerGroupServerInfo)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CIccServerGroupInfo, ByVal objServerList As V719.Device.UserAuth.Parameter.CIccServerGroupServerInfoList) As Boolean
            ' The server list is handed over with the group so the group check can take its member
            ' servers into account. The table argument comes before the list here, unlike the
            ' parameter order of this overload.
            Return Valid.UserAuth.IccServerGroupInfo.Valid(objCheckObject, DefAuth_IccServerGroupInfo, objServerList)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Boolean
            Return Valid.UserAuth.IccServerGroupServerInfo.Valid(objCheckObject, DefAuth_IccServerGroupServerInfo)
        End Function

        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo) As Boolean
            ' Device general info is validated against the system section of the detail
            ' definitions.
            Return Valid.DeviceInfoDetail.SystemInfo.Valids(objCheckObject, DefDeviceInfoDetail_System)
        End Function
        ''' <summary>Bonjour: every failing item is recorded.</summary>
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.CBonjour) As Boolean
            ' Unlike the group abbreviation check, this method does not stop early: every item is
            ' examined, and each failure is passed to setErrorItem with its Fixed.BONJOUR
            ' identifier.
            ErrorLists.Clear()
            If Not chkDefineItem(objCheckObject.IsEnable, DefDeviceInfoDetail_Bonjour.Enable) Then setErrorItem(Fixed.BONJOUR.Enable)
            If Not chkDefineItem(objCheckObject.BonjourName, DefDeviceInfoDetail_Bonjour.BonjourName) Then setErrorItem(Fixed.BONJOUR.BonjourName)
            ' All three checks run even if the first two failed, so one call can report several
            ' failing Bonjour items at once.
            If Not chkDefineItem(objCheckObject.IsWideAreaBonjourSetting, DefDeviceInfoDetail_Bonjour.WideAreaBonjourSetting) Then setErrorItem(Fixed.BONJOUR.WideAreaBonjourSetting)
            ' The result is True only when ErrorLists is still empty after the three checks. It
            ' therefore depends on what chkDefineItem and setErrorItem leave in the shared list.
            Return ErrorLists.Count = 0
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CIPFiltering) As Boolean
            Return Valid.DeviceInfoDetail.Filtering.Valids(objCheckObject, DefDeviceInfoDetail_Filtering)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CAddressRange) As Boolean
            ' An address range has no table of its own and is validated with the IP filtering
            ' definitions.
            Return Valid.DeviceInfoDetail.AddressRange.Valids(objCheckObject, DefDeviceInfoDetail_Filtering)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CFtpClient) As Boolean
            Return Valid.DeviceInfoDetail.FtpClient.Valids(objCheckObject, DefDeviceInfoDetail_FtpClient)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CIpp) As Boolean
            Return Valid.DeviceInfoDetail.Ipp.Valids(objCheckObject, DefDeviceInfoDetail_Ipp)
        End Function
        ''' <summary>LDAP: the device's model rows are loaded first when another device is checked.</summary>
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CLdap, ByVal objDevice As V719.CDevice) As Boolean
            ' Reloads the LDAP definitions when none are cached or when getModel reports a
            ' different model. OrElse skips the comparison when m_LdapModel is Nothing. For
            ' example, checking a device of model A and then one of model B triggers a load before
            ' the B check.
            If m_LdapModel Is Nothing OrElse m_LdapModel <> getModel(objDevice) Then InitDevicePermanentSetting_Ldap(objDevice)
            ' DefDeviceInfoDetail_Ldap is read only after the possible reload above, so the order
            ' of these two steps matters.
            Return Valid.DeviceInfoDetail.Ldap.Valids(objCheckObject, DefDeviceInfoDetail_Ldap)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CMailReceive) As Boolean
            Return Valid.DeviceInfoDetail.MailReceive.Valids(objCheckObject, DefDeviceInfoDetail_MailReceive)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CMailSend) As Boolean
            Return Valid.DeviceInfoDetail.MailSend.Valids(objCheckObject, DefDeviceInfoDetail_MailSend)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CMailReceiveSmtp) As Boolean
            ' The whole SMTP receive object goes through Valids; its auth setting and domain info
            ' parts (below) go through Valid with the same table.
            Return Valid.DeviceInfoDetail.MailReceiveSmtp.Valids(objCheckObject, DefDeviceInfoDetail_MailReceiveSmtp)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Boolean
            ' The SMTP auth setting is checked with the full MailReceiveSmtp definitions rather
            ' than a table for the sub-object.
            Return Valid.DeviceInfoDetail.MailReceiveSmtp.Valid(objCheckObject, DefDeviceInfoDetail_MailReceiveSmtp)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Boolean
            Return Valid.DeviceInfoDetail.MailReceiveSmtp.Valid(objCheckObject, DefDeviceInfoDetail_MailReceiveSmtp)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CNtp) As Boolean
            Return Valid.DeviceInfoDetail.Ntp.Valids(objCheckObject, DefDeviceInfoDetail_Ntp)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CRawPort) As Boolean
            Return Valid.DeviceInfoDetail.RawPort.Valids(objCheckObject, DefDeviceInfoDetail_RawPort)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CSmimeSetting) As Boolean
            Return Valid.DeviceInfoDetail.SMime.Valids(objCheckObject, DefDeviceInfoDetail_SMime)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CSnmp, ByVal IsSecurityLevelHigh As Boolean) As Boolean
            ' IsSecurityLevelHigh is forwarded so the SNMP check can vary with the security level;
            ' the table alone does not decide it.
            Return Valid.DeviceInfoDetail.Snmp.Valids(objCheckObject, DefDeviceInfoDetail_Snmp, IsSecurityLevelHigh)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CTcpSocket, ByVal objDevice As V719.CDevice) As Boolean
            ' The device itself is passed to the TCP socket validator in addition to its
            ' definitions.
            Return Valid.DeviceInfoDetail.TcpSocket.Valids(objCheckObject, DefDeviceInfoDetail_TcpSocket, objDevice)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CTcpipGeneral) As Boolean
            Return Valid.DeviceInfoDetail.TcpipGeneral.Valids(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CIpv6Address) As Boolean
            ' An IPv6 address is checked through the TcpipGeneral validator and table. The IKE,
            ' IPsec SA and PFS overloads below share that table.
            Return Valid.DeviceInfoDetail.TcpipGeneral.Valids(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)
        End Function
        Public Shared Function ExecutesIpSecEnable(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CIpsec) As Boolean
            ' The IPsec enable check passes no definition table, only the IPsec object.
            Return Valid.DeviceInfoDetail.TcpipGeneral.IPSeceEnableValids(objCheckObject)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CIkeInfo) As Boolean
            ' IKE and PFS use the singular Valid routine, while IPsec SA uses Valids, although all
            ' three are exposed under the name Execute.
            Return Valid.DeviceInfoDetail.TcpipGeneral.Valid(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Boolean
            Return Valid.DeviceInfoDetail.TcpipGeneral.Valids(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CPfsInfo) As Boolean
            Return Valid.DeviceInfoDetail.TcpipGeneral.Valid(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CWindowsNetwork) As Boolean
            Return Valid.DeviceInfoDetail.WindowsNetwork.Valids(objCheckObject, DefDeviceInfoDetail_WindowsNetwork)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CWebDavSetting) As Boolean
            Return Valid.DeviceInfoDetail.WebDav.Valids(objCheckObject, DefDeviceInfoDetail_WebDav)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting) As Boolean
            Return Valid.DeviceInfoDetail.WebDavServer.Valids(objCheckObject, DefDeviceInfoDetail_WebDavServer)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CWebService) As Boolean
            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CPrintService) As Boolean
            ' The print, scan and distributed scan services reuse the WebService validator and
            ' table. The DPWS extension has its own validator but the same table.
            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CScanService) As Boolean
            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CDistributedScanSetting) As Boolean
            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.Parameter.CDpwsExtensionSetting) As Boolean
            Return Valid.DeviceInfoDetail.DpwsExtensionSetting.Valids(objCheckObject, DefDeviceInfoDetail_WebService)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Network.CAndroidPanel) As Boolean
            ' The Android panel is validated under DevicePermanentSetting although its object type
            ' lives in the Network group.
            Return Valid.DevicePermanentSetting.AndroidPanel.Valids(objCheckObject, DefDevicePermanentSetting_AndroidPanel)
        End Function

        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CScan) As Boolean
            ' A CScan can be checked either here with Valid or through Executes with Valids; the
            ' function name the caller uses selects the routine.
            Return Valid.DevicePermanentSetting.Scan.Valid(objCheckObject, DefDevicePermanentSetting_Scan)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CScan) As Boolean
            Return Valid.DevicePermanentSetting.Scan.Valids(objCheckObject, DefDevicePermanentSetting_Scan)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CAdmin) As Boolean
            Return Valid.DevicePermanentSetting.Admin.Valids(objCheckObject, DefDevicePermanentSetting_Admin)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CDateTimeSetting) As Boolean
            Return Valid.DevicePermanentSetting.DateTime.Valids(objCheckObject, DefDevicePermanentSetting_DateTime)
        End Function
        ''' <summary>Fax: the definitions of the given fax market area are loaded first when they differ.</summary>
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CPermanentFax, ByVal FaxMarketArea As Object) As Boolean
            ' The market area is compared as a string. Convert.ToString turns a Nothing argument
            ' into an empty string, while an empty m_FaxMarketArea always forces a load. The raw
            ' object, not the string, is passed to InitDevicePermanentSetting_Fax.
            If m_FaxMarketArea Is Nothing OrElse m_FaxMarketArea <> Convert.ToString(FaxMarketArea) Then
                InitDevicePermanentSetting_Fax(FaxMarketArea)
            End If
            ' The fax check reads DefDevicePermanentSetting_Fax only after any reload above.
            Return Valid.DevicePermanentSetting.Fax.Valids(objCheckObject, DefDevicePermanentSetting_Fax)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Boolean
            ' Sender info is validated against a nested node of DefDevicePermanentSetting_Fax,
            ' with no market-area check of its own. It uses whatever fax definitions are held at
            ' the time of the call.
            Return Valid.DevicePermanentSetting.Fax.Valids(objCheckObject, DefDevicePermanentSetting_Fax.FaxSender.FaxSenderInfoList.FaxSenderInfo)
        End Function
        Public Shared Function Execute(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.Parameter.CLine) As Boolean
            ' Like sender info, a fax line does no market-area check and uses the currently held
            ' line list definitions.
            Return Valid.DevicePermanentSetting.Fax.Valids(objCheckObject, DefDevicePermanentSetting_FaxLineList.Line)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CWeeklyTimer) As Boolean
            Return Valid.DevicePermanentSetting.WeeklyTimer.Valids(objCheckObject, DefDevicePermanentSetting_WeeklyTimer)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CWorkingDaySetting) As Boolean
            Return Valid.DevicePermanentSetting.WorkingDayInf.Valids(objCheckObject, DefDevicePermanentSetting_WorkingDayInf)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CPanel) As Boolean
            ' The panel's registered application list is validated with no definition table
            ' passed.
            Return Valid.DevicePermanentSetting.RegAppList.Valids(objCheckObject)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting, ByVal IsVoiceGuidance As Boolean, ByVal IsOpenApiAppli As Boolean, ByVal PanelSize As Double) As Boolean
            ' Voice guidance, the Open API application flag and the panel size are forwarded as
            ' they are. No definition table is passed, so these arguments drive the soft key
            ' check.
            Return Valid.DevicePermanentSetting.SoftKey.Valids(objCheckObject, IsVoiceGuidance, IsOpenApiAppli, PanelSize)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.Parameter.CApplicationKey, ByVal IsVoiceGuidance As Boolean, ByVal IsOpenApiAppli As Boolean) As Boolean
            ' The application key and the Open API application group (below) take the same two
            ' flags as the soft key check but no panel size.
            Return Valid.DevicePermanentSetting.AppKey.Valids(objCheckObject, IsVoiceGuidance, IsOpenApiAppli)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup, ByVal IsVoiceGuidance As Boolean, ByVal IsOpenApiAppli As Boolean) As Boolean
            Return Valid.DevicePermanentSetting.AppGroup.Valids(objCheckObject, IsVoiceGuidance, IsOpenApiAppli)
        End Function

        Public Shared Function Execute(ByVal objCheckObject As V719.Device.Address.CProgramKey, ByVal IsPrefixSuffix As Boolean) As Boolean
            ' IsPrefixSuffix is forwarded exactly as for abbreviations, with the program key
            ' table.
            Return Valid.Address.ProgramKey.Valid(objCheckObject, DefAddress_ProgramKey, IsPrefixSuffix)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CAuthDataSearch) As Boolean
            ' The auth data search is checked against DefAuth_AuthDataSearch, the same table used
            ' for the card information write setting.
            Return Valid.UserAuth.AuthDataSearch.Valid(objCheckObject, DefAuth_AuthDataSearch)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.UserAuth.Parameter.CPrintEasyAuthentication) As Boolean
            Return Valid.UserAuth.PrintEasyAuthentication.Valid(objCheckObject, DefAuth_PrintEasyAuthentication)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CPower, ByVal IsManualStapleFunction As Boolean, ByVal IsChineseDevice As Boolean) As Boolean
            ' IsManualStapleFunction and IsChineseDevice are forwarded with the power table; this
            ' method applies neither flag itself.
            Return Valid.DevicePermanentSetting.Power.Valids(objCheckObject, DefDevicePermanentSetting_Power, IsManualStapleFunction, IsChineseDevice)
        End Function
        Public Shared Function Executes(ByVal objCheckObject As V719.Device.AdminSetting.Permanent.CReferLicenceSetting) As Boolean
            ' The licence reference setting is validated against its own permanent-setting table
            ' through a single delegation.
            Return Valid.DevicePermanentSetting.ReferLicence.Valids(objCheckObject, DefDevicePermanentSetting_ReferLicence)
        End Function

    End Class
End Namespace
