' Supplies the parameter screen with display text, enablement decisions and device checks drawn
' from device and authentication data objects. Refresh helpers look up a child view in
' myAbstractMfpView by a tree-item constant and tell it to reload or re-enable its controls.
' Getters turn server, server-group and mail settings into display strings, returning an empty
' string when the record is not an entry, and the Do… predicates decide from mode strings whether
' related setting panes apply. Two shared sysObjectID tables are sorted and binary-searched to
' classify devices. A second namespace adds checkbox and combo box helpers that attach tooltips
' built from resource text.
Imports DRADEVIO.bt.psa.v4.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Backup
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.CPlugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter

Namespace GUI

    Partial Public Class CParameterInfo

#Region "定数定義"

        ''' <summary>
        ''' Key into myAbstractMfpView for the distributed scan view, used by
        ''' UpDateDistributedScanSettingTree.
        ''' </summary>
        Public Const TreeItem_DistributedScan As Integer = 61

#End Region

        ''' <summary>
        ''' Returns an empty string for any text that DateTime.TryParse rejects, so GetWeekDayName
        ''' only ever gets a real DayOfWeek.
        ''' </summary>
        Public Function GetWeekDayNameByDate(ByVal strDate As String) As String
            If IsDate(strDate) Then
                Return GetWeekDayName(Convert.ToDateTime(strDate).DayOfWeek)
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Pushes the admin setting into both IPv4 admission and rejection views and then rebuilds
        ''' their sub items. Neither view is checked for Nothing, so both must already be registered
        ''' in myAbstractMfpView or the call throws.
        ''' </summary>
        Public Sub UpDateIpfilteringTree(ByVal objDeviceAdminSetting As CDeviceAdminSetting)
            Dim objViewAdmissionSetting As MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting
            objViewAdmissionSetting = myAbstractMfpView(TreeItem_IpFilterAdmission)
            objViewAdmissionSetting.ResetObjectToGUI(objDeviceAdminSetting)
            objViewAdmissionSetting.ReviewSubItem()
            Dim objViewRejectionSetting As MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting
            objViewRejectionSetting = myAbstractMfpView(TreeItem_IpFilterRejection)
            objViewRejectionSetting.ResetObjectToGUI(objDeviceAdminSetting)
            objViewRejectionSetting.ReviewSubItem()
        End Sub

        ''' <summary>
        ''' Same reload-then-review sequence as the IPv4 version, for the IPv6 admission and
        ''' rejection views; both views must already exist.
        ''' </summary>
        Public Sub UpDateIpv6filteringTree(ByVal objDeviceAdminSetting As CDeviceAdminSetting)
            Dim objViewIPv6AdmissionSetting As MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6AdmissionSetting
            objViewIPv6AdmissionSetting = myAbstractMfpView(TreeItem_Ipv6FilterAdmission)
            objViewIPv6AdmissionSetting.ResetObjectToGUI(objDeviceAdminSetting)
            objViewIPv6AdmissionSetting.ReviewSubItem()
            Dim objViewIPv6RejectionSetting As MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6RejectionSetting
            objViewIPv6RejectionSetting = myAbstractMfpView(TreeItem_Ipv6FilterRejection)
            objViewIPv6RejectionSetting.ResetObjectToGUI(objDeviceAdminSetting)
            objViewIPv6RejectionSetting.ReviewSubItem()
        End Sub

        ''' <summary>
        ''' The view may not have been created yet, so it is looked up and tested first; only an
        ''' existing view has its control enablement recomputed.
        ''' </summary>
        Public Sub UpDateDistributedScanSettingTree(ByVal objDeviceAdminSetting As CDeviceAdminSetting)
            If Not myAbstractMfpView(TreeItem_DistributedScan) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_DistributedScan), MdiChild.AdminSetting.Network.MfpDistributedScanSetting).SetControlEnable()
            End If
        End Sub

        ''' <summary>
        ''' Guarded like the distributed scan refresh: re-enables controls only when the DPWS
        ''' extension view exists.
        ''' </summary>
        Public Sub UpDateDpwsExtensionSettingTree(ByVal objDeviceAdminSetting As CDeviceAdminSetting)
            If Not myAbstractMfpView(TreeItem_DpwsExtension) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_DpwsExtension), MdiChild.AdminSetting.Network.MfpDpwsExtensionSetting).SetControlEnable()
            End If
        End Sub

        ''' <summary>
        ''' Calls Refresh2Temp on the LDAP server view only when that view has been created.
        ''' </summary>
        Public Sub UpDateAuthLdapServerSettingTree()
            If Not myAbstractMfpView(TreeItem_AuthLdapServerSetting) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_AuthLdapServerSetting), MdiChild.AuthSetting.MfpAuthLdapServerSetting).Refresh2Temp()
            End If
        End Sub

        ''' <summary>
        ''' Companion to the refresh above; recomputes the LDAP server view's enabled state only
        ''' when the view exists.
        ''' </summary>
        Public Sub SetEnabledAuthLdapServerSettingTree()
            If Not myAbstractMfpView(TreeItem_AuthLdapServerSetting) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_AuthLdapServerSetting), MdiChild.AuthSetting.MfpAuthLdapServerSetting).SetEnabled()
            End If
        End Sub

        ''' <summary>
        ''' Calls Refresh2Temp on the easy print authentication view only if it exists.
        ''' </summary>
        Public Sub UpDatePrintEasyAuthentication()
            If Not myAbstractMfpView(TreeItem_PrintEasyAuthentication) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_PrintEasyAuthentication), MdiChild.AuthSetting.MfpPrintEasyAuthentication).Refresh2Temp()
            End If
        End Sub

        ''' <summary>
        ''' Recomputes enabled state of the easy print authentication view only if it exists.
        ''' </summary>
        Public Sub SetEnabledPrintEasyAuthentication()
            If Not myAbstractMfpView(TreeItem_PrintEasyAuthentication) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_PrintEasyAuthentication), MdiChild.AuthSetting.MfpPrintEasyAuthentication).SetEnabled()
            End If
        End Sub

        ''' <summary>
        ''' The domain column depends on server type: Active Directory gives its domain, LDAP gives
        ''' its server address, and both NTLM types give the NTLM domain. Non-entries and any other
        ''' type yield an empty string.
        ''' </summary>
        Public Function GetDomainName(ByVal objAuthenticationServerInfo As Device.UserAuth.Parameter.CAuthenticationServerInfo) As String

            If objAuthenticationServerInfo.IsEntry() Then

                Select Case objAuthenticationServerInfo.WhatIsMyServerType()
                    Case CEnumDefine.AuthServerType.ActiveDirectory
                        Return objAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain
                    Case CEnumDefine.AuthServerType.LDAP
                        Return objAuthenticationServerInfo.LdapServerInfo.ServerAddress
                    Case CEnumDefine.AuthServerType.NTLMv1v2Private
                        Return objAuthenticationServerInfo.NtlmInfo.NtlmDomain
                    Case CEnumDefine.AuthServerType.NTLMvXPblic
                        Return objAuthenticationServerInfo.NtlmInfo.NtlmDomain
                End Select
            End If

            Return ""
        End Function

        ''' <summary>
        ''' Empty string for a record that is not an entry, otherwise its server name.
        ''' </summary>
        Public Function GetServerName(ByVal objAuthenticationServerInfo As Device.UserAuth.Parameter.CAuthenticationServerInfo) As String

            If objAuthenticationServerInfo.IsEntry() Then
                Return objAuthenticationServerInfo.ServerName
            End If

            Return ""
        End Function

        ''' <summary>
        ''' Server group name, or an empty string when the group is not an entry.
        ''' </summary>
        Public Function GetServerGroupInfoName(ByVal objAuthenticationServerInfo As Device.UserAuth.Parameter.CServerGroupInfo) As String
            If objAuthenticationServerInfo.IsEntry() Then
                Return objAuthenticationServerInfo.ServerGroupName
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Only the exact, case-sensitive value "RoundRobinEnable" selects the enable label; any
        ''' other value, including an empty one, shows the disable label.
        ''' </summary>
        Public Function GetServerGroupInfoConnectSetting(ByVal objAuthenticationServerInfo As Device.UserAuth.Parameter.CServerGroupInfo) As String
            If objAuthenticationServerInfo.IsEntry() Then
                If objAuthenticationServerInfo.ServerGroupConnectSetting.Equals("RoundRobinEnable") Then
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditServerGroup.rdoRoundRobinEnable", "", ""))
                Else
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditServerGroup.rdoRoundRobinDisable", "", ""))
                End If
            End If
            Return ""
        End Function

        ''' <summary>
        ''' IC card server group name, or an empty string for a non-entry.
        ''' </summary>
        Public Function GetServerGroupName(ByVal objIccServerGroupInfo As Device.UserAuth.Parameter.CIccServerGroupInfo) As String
            If objIccServerGroupInfo.IsEntry() Then
                Return objIccServerGroupInfo.ServerGroupName
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Same mapping as the server-group version but reads labels from the IC card server group
        ''' editor resources; anything other than "RoundRobinEnable" maps to the disable label.
        ''' </summary>
        Public Function GetServerGroupConnectSetting(ByVal objIccServerGroupInfo As Device.UserAuth.Parameter.CIccServerGroupInfo) As String
            If objIccServerGroupInfo.IsEntry() Then
                If objIccServerGroupInfo.ServerGroupConnectSetting.Equals("RoundRobinEnable") Then
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroup.rdoRoundRobinEnable", "", ""))
                Else
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroup.rdoRoundRobinDisable", "", ""))
                End If
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Exactly "Other" gives the Other label; every other value is shown as the Windows server
        ''' label.
        ''' </summary>
        Public Function GetServerKind(ByVal objIccServerGroupServerInfo As Device.UserAuth.Parameter.CIccServerGroupServerInfo) As String
            If objIccServerGroupServerInfo.IsEntry() Then
                If objIccServerGroupServerInfo.ServerKind.Equals("Other") Then
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroupServer.grpServerKind.rdoOther", "", ""))
                Else
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroupServer.grpServerKind.rdoWinServer", "", ""))
                End If
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Simple server group name, or an empty string for a non-entry.
        ''' </summary>
        Public Function GetSimpleServerGroupName(ByVal objSimpleServerGroupInfo As Device.UserAuth.Parameter.CSimpleServerGroupInfo) As String
            If objSimpleServerGroupInfo.IsEntry() Then
                Return objSimpleServerGroupInfo.ServerGroupName
            End If
            Return ""
        End Function

        ''' <summary>
        ''' IC card group member address, or an empty string for a non-entry.
        ''' </summary>
        Public Function GetServerAddress(ByVal objIccServerGroupServerInfo As Device.UserAuth.Parameter.CIccServerGroupServerInfo) As String
            If objIccServerGroupServerInfo.IsEntry() Then
                Return objIccServerGroupServerInfo.ServerAddress
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Simple server group variant of the round-robin label mapping; only "RoundRobinEnable"
        ''' yields the enable text.
        ''' </summary>
        Public Function GetSimpleServerGroupConnectSetting(ByVal objSimpleServerGroupInfo As Device.UserAuth.Parameter.CSimpleServerGroupInfo) As String
            If objSimpleServerGroupInfo.IsEntry() Then
                If objSimpleServerGroupInfo.ServerGroupConnectSetting.Equals("RoundRobinEnable") Then
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroup.rdoRoundRobinEnable", "", ""))
                Else
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroup.rdoRoundRobinDisable", "", ""))
                End If
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Overload for simple server group members; "Other" maps to the Other label and any other
        ''' value to the Windows server label.
        ''' </summary>
        Public Function GetServerKind(ByVal objSimpleServerGroupServerInfo As Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As String
            If objSimpleServerGroupServerInfo.IsEntry() Then
                If objSimpleServerGroupServerInfo.ServerKind.Equals("Other") Then
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroupServer.grpServerKind.rdoOther", "", ""))
                Else
                    Return CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroupServer.grpServerKind.rdoWinServer", "", ""))
                End If
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Simple group member address, or an empty string for a non-entry.
        ''' </summary>
        Public Function GetServerAddress(ByVal objSimpleServerGroupServerInfo As Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As String
            If objSimpleServerGroupServerInfo.IsEntry() Then
                Return objSimpleServerGroupServerInfo.ServerAddress
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Gated by IsExist rather than IsEntry, unlike the getters above. Maps the four server
        ''' types to indexes 0 to 3 of myServerType, so that array must hold at least four names in
        ''' this order.
        ''' </summary>
        Public Function GetServerTypeName(ByVal objAuthenticationServerInfo As Device.UserAuth.Parameter.CAuthenticationServerInfo) As String
            If objAuthenticationServerInfo.IsExist() Then
                Select Case objAuthenticationServerInfo.WhatIsMyServerType()
                    Case CEnumDefine.AuthServerType.ActiveDirectory
                        Return myServerType(0)
                    Case CEnumDefine.AuthServerType.LDAP
                        Return myServerType(1)
                    Case CEnumDefine.AuthServerType.NTLMv1v2Private
                        Return myServerType(2)
                    Case CEnumDefine.AuthServerType.NTLMvXPblic
                        Return myServerType(3)
                End Select
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Matches the SSL type text case-sensitively; "Off", "SslOnly" and "SslBoth" give their
        ''' labels and anything else gives an empty string.
        ''' </summary>
        Public Function GetMailReceiveSmtpSslTypeName(ByVal strSslType As String) As String
            Select Case strSslType
                Case "Off"
                    Return myMailReceiveSmtp_SslTypeOff
                Case "SslOnly"
                    Return myMailReceiveSmtp_SslTypeSslOnly
                Case "SslBoth"
                    Return myMailReceiveSmtp_SslTypeSslBoth
            End Select
            Return ""
        End Function

        ''' <summary>
        ''' Server settings apply for "None" and "CardAuth"; "BiometricAuth" and any unlisted method
        ''' return False.
        ''' </summary>
        Public Function DoServerSetting(ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean

            Select Case objAuthDeviceSetting.DeviceAuthMethod

                Case "None"
                    Return True
                Case "BiometricAuth"
                    Return False
                Case "CardAuth"
                    Return True
            End Select

            Return False
        End Function

        ''' <summary>
        ''' Read-only access to prohibition text held in myProhibition.
        ''' </summary>
        Public ReadOnly Property Prohibition() As String
            Get
                Return myProhibition
            End Get
        End Property

        Public ReadOnly Property LimitsMessage() As String
            Get
                Return myLimitsMessage
            End Get
        End Property

        Public ReadOnly Property NotLimitsMessage() As String
            Get
                Return myNotLimitsMessage
            End Get
        End Property

        ''' <summary>
        ''' Both device-detail flags must be true: prefix/suffix support and an installed HDD. Any
        ''' exception while walking the object chain, such as a missing intermediate object, turns
        ''' into False.
        ''' </summary>
        Public Function IsSupportPrefixSuffix(ByVal objDeviceInfo As DataObjectV751.CDevice) As Boolean
            Try
                ' VB And evaluates both operands, so both property chains are read even when the
                ' first is False.
                Return (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix And _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
            Catch

                Return False
            End Try
        End Function

        ''' <summary>
        ''' Three node states; the numeric values are fixed explicitly.
        ''' </summary>
        Private Enum NodeType As Integer
            Normal = 0
            Edited = 1
            OnError = 2
        End Enum

        Public Enum AbbrType As Integer
            SpeedDial = 0
            ProgramKey = 1
        End Enum

        Public Enum DataEmptyStatus As Integer
            Normal = 0
            LimitOver = 1
        End Enum

        ''' <summary>
        ''' Sorts the shared table in place on every call, which changes its stored order for all
        ''' callers, and then binary-searches it. It returns the index found or -1, and returns -1
        ''' at once for Nothing or an empty key.
        ''' </summary>
        Private Shared Function Sys_BSearch(ByVal key As String) As Integer
            Dim c, m, l, u As Integer
            l = 0
            u = 0
            If key Is Nothing OrElse key = "" Then Return (-1)
            u = mySysOidTblIsMinerva.Length - 1
            Dim comparer As System.StringComparer = StringComparer.OrdinalIgnoreCase
            Array.Sort(mySysOidTblIsMinerva, comparer)
            While (l <= u)
                ' The sum is divided as a Double and CInt rounds it to the nearest integer, halves
                ' to even; for l=0, u=3, 1.5 becomes 2.
                m = CInt((u + l) / 2)
                c = String.Compare(key, mySysOidTblIsMinerva(m))
                If (c = 0) Then
                    Return (m)
                ElseIf (0 < c) Then
                    l = m + 1
                Else
                    u = m - 1
                End If
            End While
            Return (-1)
        End Function

        Public Shared Function IsMinervaDevice(ByVal sSysOid As String) As Boolean

            Dim sTarget As String = ""
            Dim sTargetArr As String()
            sTargetArr = sSysOid.Split(".")
            If (sTargetArr.Length < 3) Then
                Return True
            Else
                Dim i As Integer = 0
                ' Loop runs from index 0 to Length-2, so every segment except the final one is
                ' joined back with dots.
                While (i <= (sTargetArr.Length - 2))
                    If (sTarget = "") Then
                        sTarget = sTarget + sTargetArr(i)
                    Else
                        sTarget = sTarget + "." + sTargetArr(i)
                    End If
                    i = (i + 1)
                End While
            End If
            If (Sys_BSearch(sTarget) = -1) Then
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Same sort-then-binary-search routine as Sys_BSearch, applied to the KronosS table; it
        ''' also reorders that shared array in place and gives -1 for an empty or missing key.
        ''' </summary>
        Private Shared Function Sys_KronosSSearch(ByVal key As String) As Integer
            Dim c, m, l, u As Integer
            l = 0
            u = 0
            If key Is Nothing OrElse key = "" Then Return (-1)
            u = mySysOidTblIsKronosS.Length - 1
            Dim comparer As System.StringComparer = StringComparer.OrdinalIgnoreCase
            Array.Sort(mySysOidTblIsKronosS, comparer)
            While (l <= u)
                m = CInt((u + l) / 2)
                c = String.Compare(key, mySysOidTblIsKronosS(m))
                If (c = 0) Then
                    Return (m)
                ElseIf (0 < c) Then
                    l = m + 1
                Else
                    u = m - 1
                End If
            End While
            Return (-1)
        End Function

        ''' <summary>
        ''' Mirrors IsMinervaDevice against the KronosS table: it strips the last OID segment,
        ''' treats fewer than three segments as a match and otherwise returns whether the prefix is
        ''' listed.
        ''' </summary>
        Public Shared Function IsKronosSDevice(ByVal sSysOid As String) As Boolean

            Dim sTarget As String = ""
            Dim sTargetArr As String()
            sTargetArr = sSysOid.Split(".")
            If (sTargetArr.Length < 3) Then
                Return True
            Else
                Dim i As Integer = 0
                While (i <= (sTargetArr.Length - 2))
                    If (sTarget = "") Then
                        sTarget = sTarget + sTargetArr(i)
                    Else
                        sTarget = sTarget + "." + sTargetArr(i)
                    End If
                    i = (i + 1)
                End While
            End If
            If (Sys_KronosSSearch(sTarget) = -1) Then
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Read/write flag backed by myUserTrackBoxDeleteON.
        ''' </summary>
        Public Property UserTrackBoxDeleteON() As Boolean
            Get
                Return myUserTrackBoxDeleteON
            End Get
            Set(ByVal value As Boolean)
                myUserTrackBoxDeleteON = value
            End Set
        End Property

        Public ReadOnly Property ManageOnCardID() As String
            Get
                Return myManageOnCardID
            End Get
        End Property

        Public ReadOnly Property ManageOnUserNameAttribute() As String
            Get
                Return myManageOnUserNameAttribute
            End Get
        End Property

        ''' <summary>
        ''' Tells whether entry data is present; ExistEntryData is 0 and NoEntryData is 1.
        ''' </summary>
        Public Enum DataExistStatus As Integer
            ExistEntryData = 0
            NoEntryData = 1
        End Enum

        ''' <summary>
        ''' Builds a CAppOption from the per-user option file path; GetAppOptionPath creates the
        ''' parent folders first.
        ''' </summary>
        Public Shared Function GetAppOption() As CAppOption
            Return CAppOption.CreateInstance(GetAppOptionPath())

        End Function
        ''' <summary>
        ''' Composes LocalApplicationData, then a company folder, then an application folder, then
        ''' Systemdata\AppOption.xml. Only the two outer folders are created if missing; the
        ''' Systemdata folder and the file are neither created nor checked.
        ''' </summary>
        Private Shared Function GetAppOptionPath() As String
            Dim DataSubFolderPath As String
            Dim AppOptionFilePath As String = "{0}\Systemdata\AppOption.xml"
            Dim CompanyFolder As String = "{0}\SYVOZA JALNEVO"
            Dim ApplicationFolder As String = "{0}\PSDA"

            Dim appPath As String = System.Windows.Forms.Application.StartupPath
            Dim appParentFolderPath As String = System.Environment.GetFolderPath( _
                                               System.Environment.SpecialFolder.LocalApplicationData)
            Dim appParentCompanyFolderPath As String = String.Empty
            Dim Parentfolder As String = String.Empty

            appParentCompanyFolderPath = String.Format(CompanyFolder, appParentFolderPath)
            If Not System.IO.Directory.Exists(appParentCompanyFolderPath) Then
                System.IO.Directory.CreateDirectory(appParentCompanyFolderPath)
            End If
            Parentfolder = String.Format(ApplicationFolder, appParentCompanyFolderPath)
            If Not System.IO.Directory.Exists(Parentfolder) Then
                System.IO.Directory.CreateDirectory(Parentfolder)
            End If
            DataSubFolderPath = Parentfolder

            Return String.Format(AppOptionFilePath, DataSubFolderPath)
        End Function

        ''' <summary>
        ''' "Server" qualifies only with IsMiddleServerUse set; otherwise it leaves the Select and
        ''' reaches the final Return False. "MiddleServer" and "DeviceAndExtServer" always qualify,
        ''' and other types do not.
        ''' </summary>
        Public Function DoAuthExtServerSetting(ByVal objAuthmode As Device.UserAuth.Parameter.CAuthMode) As Boolean

            Select Case objAuthmode.AuthType

                Case "Server"
                    If objAuthmode.IsMiddleServerUse Then
                        Return True
                    End If
                Case "MiddleServer"
                    Return True
                Case "DeviceAndExtServer"
                    Return True
                Case Else
                    Return False
            End Select

            Return False
        End Function

        ''' <summary>
        ''' Narrower than DoAuthExtServerSetting: "DeviceAndExtServer" is excluded here. "Server"
        ''' without IsMiddleServerUse falls through to the final False.
        ''' </summary>
        Public Function DoAuthMiddleServerSetting(ByVal objAuthmode As Device.UserAuth.Parameter.CAuthMode) As Boolean
            Select Case objAuthmode.AuthType
                Case "MiddleServer"
                    Return True
                Case "Server"
                    If objAuthmode.IsMiddleServerUse Then
                        Return True
                    End If
                Case Else
                    Return False
            End Select
            Return False
        End Function

        ''' <summary>
        ''' Compares upper-cased text, so "on", "On" and "ON" all return True; every other value
        ''' returns False.
        ''' </summary>
        Public Function DoExServerDownSetting(ByVal objAuthmode As Device.UserAuth.Parameter.CAuthMode) As Boolean
            If Not objAuthmode.CounterManagement.ToUpper = "On".ToUpper Then
                Return False
            End If
            Return True
        End Function

        Private Function IsFax2SenderEnable(ByVal objDevice As DataObjectV751.CDevice) As Boolean

            Dim bSenderInfo As Boolean = False
            With objDevice.DeviceData.DeviceAdminSetting

                ' The loop keeps going after a match; the flag only records whether any entry
                ' exists.
                For Each objSender As CFaxSenderInfo In .PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                    If objSender.IsEntry = True Then
                        bSenderInfo = True
                    End If
                Next

                If .DeviceDetailInfo.SupportFunction.IsSupportFax2nd = True AndAlso _
                   .PermanentSetting.Fax.EnableSenderInfoApportion = True AndAlso _
                   (Not (.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting = "ReceiveOnly")) Then
                    If bSenderInfo = True Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End With
        End Function

        ''' <summary>
        ''' Same four conditions as the line-2 check, but for the third fax line's support flag and
        ''' Line3Setting.
        ''' </summary>
        Private Function IsFax3SenderEnable(ByVal objDevice As DataObjectV751.CDevice) As Boolean

            Dim bSenderInfo As Boolean = False
            With objDevice.DeviceData.DeviceAdminSetting

                For Each objSender As CFaxSenderInfo In .PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                    If objSender.IsEntry = True Then
                        bSenderInfo = True
                    End If
                Next

                If .DeviceDetailInfo.SupportFunction.IsSupportFax3rd = True AndAlso _
                   .PermanentSetting.Fax.EnableSenderInfoApportion = True AndAlso _
                   (Not (.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting = "ReceiveOnly")) Then
                    If bSenderInfo = True Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End With
        End Function

        ''' <summary>
        ''' Same four conditions, applied to the fourth line's support flag and Line4Setting.
        ''' </summary>
        Private Function IsFax4SenderEnable(ByVal objDevice As DataObjectV751.CDevice) As Boolean

            Dim bSenderInfo As Boolean = False
            With objDevice.DeviceData.DeviceAdminSetting

                For Each objSender As CFaxSenderInfo In .PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                    If objSender.IsEntry = True Then
                        bSenderInfo = True
                    End If
                Next

                If .DeviceDetailInfo.SupportFunction.IsSupportFax4th = True AndAlso _
                   .PermanentSetting.Fax.EnableSenderInfoApportion = True AndAlso _
                   (Not (.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting = "ReceiveOnly")) Then
                    If bSenderInfo = True Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End With
        End Function

        ''' <summary>
        ''' Accepts any text that Double.TryParse takes under the current culture; the parsed value
        ''' itself is discarded.
        ''' </summary>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean
            Dim dRet As Double = 0.0

            Return Double.TryParse(sCheck, dRet)
        End Function

        ''' <summary>
        ''' Accepts any text that DateTime.TryParse takes under the current culture;
        ''' GetWeekDayNameByDate relies on it before converting.
        ''' </summary>
        Public Function IsDate(ByVal sCheck As String) As Boolean
            Dim TargetDate As DateTime

            Return DateTime.TryParse(sCheck, TargetDate)
        End Function

        ''' <summary>
        ''' Finds the SysObjectId element whose Id attribute equals sysOID in the plugin's
        ''' DefineFiles.xml and returns the inner XML of the first Icon under its File child. A
        ''' missing match leaves an empty string, and any load or lookup exception is swallowed,
        ''' also giving an empty string.
        ''' </summary>
        Public Function getIconFilePath(ByVal sysOID As String) As String
            Dim retVal As String = String.Empty
            Dim vXMLDef As New System.Xml.XmlDocument
            Dim objDefineFile As System.Xml.XmlElement
            Try
                '定義ファイルを読み込む
                '使用するdefineのファイルパス
                vXMLDef.Load(System.IO.Path.Combine(myDataFolderPath, "Define\IT6Ph233Plugin\") & "DefineFiles.xml")
                'OIDに対するアイコンのパスを取得
                objDefineFile = TryCast(vXMLDef.SelectSingleNode(String.Format("//SysObjectId[@Id='{0}']", sysOID)), System.Xml.XmlElement)
                If objDefineFile IsNot Nothing Then
                    ' The first match of the descendant path File//Icon is read; if that node is
                    ' missing, the call throws inside the Try and the result stays empty.
                    retVal = objDefineFile.SelectSingleNode("File//Icon").InnerXml

                End If


            Catch

            Finally
                ' Drops references to the document and element before a forced collection so the
                ' loaded XML can be reclaimed right away.
                vXMLDef = Nothing
                objDefineFile = Nothing
                GC.Collect()
            End Try
            Return retVal
        End Function

        ''' <summary>
        ''' Lookup table for IsMinervaDevice. Sys_BSearch sorts it on each search, so its written
        ''' order does not matter.
        ''' </summary>
        Private Shared mySysOidTblIsMinerva As String() = {"1.3.6.1.4.1.18334.1.1.1.2.1.79.2", "1.3.6.1.4.1.18334.1.1.1.2.1.79.3", _
                                                           "1.3.6.1.4.1.18334.1.1.1.2.1.80.2", "1.3.6.1.4.1.18334.1.1.1.2.1.80.3", _
                                                           "1.3.6.1.4.1.18334.1.1.1.2.1.101.2", "1.3.6.1.4.1.18334.1.1.1.2.1.101.3", _
                                                           "1.3.6.1.4.1.18334.1.1.1.2.1.102.2", "1.3.6.1.4.1.18334.1.1.1.2.1.102.3", _
                                                           "1.3.6.1.4.1.18334.1.2.1.2.1.79.2", "1.3.6.1.4.1.18334.1.2.1.2.1.79.3", _
                                                           "1.3.6.1.4.1.18334.1.2.1.2.1.80.2", "1.3.6.1.4.1.18334.1.2.1.2.1.80.3", _
                                                           "1.3.6.1.4.1.18334.1.2.1.2.1.101.2", "1.3.6.1.4.1.18334.1.2.1.2.1.101.3", _
                                                           "1.3.6.1.4.1.18334.1.2.1.2.1.102.2", "1.3.6.1.4.1.18334.1.2.1.2.1.102.3"}

        ''' <summary>
        ''' Lookup table for IsKronosSDevice; it is re-sorted in place on each search.
        ''' </summary>
        Private Shared mySysOidTblIsKronosS As String() = {"1.3.6.1.4.1.18334.1.1.1.2.1.10017.2", _
                                                          "1.3.6.1.4.1.18334.1.2.1.2.1.10017.2", _
                                                          "1.3.6.1.4.1.18334.1.1.1.2.1.10018.2", _
                                                          "1.3.6.1.4.1.18334.1.2.1.2.1.10018.2"}
    End Class

End Namespace

Namespace GUI.UserComponent

    ''' <summary>
    ''' Attaches the shared default checkbox tooltip to a checkbox, titled with the checkbox's own
    ''' text.
    ''' </summary>
    Public Class CCheckBox

        ''' <summary>
        ''' Any failure while building or showing the tooltip is caught and reported only by a
        ''' message box naming the class.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objCheckBox As System.Windows.Forms.CheckBox, ByRef objToolTip As ToolTip)
            Try
                Dim strToolTipMessage As String = Library.CResource.GetResource("ToolTipDefault_CheckBox_2", "", "")
                Dim strTitleText As String = CTitle.GetItemName(objCheckBox.Text)

                CTitle.DispToolTip(objCheckBox, objToolTip, strTitleText, strToolTipMessage)

            Catch
                MessageBox.Show("CCheckBox")
            End Try


        End Sub

    End Class

    Public Class CComboBox

        ''' <summary>
        ''' Titles the combo box tooltip with the label text and marks the label as required through
        ''' DispNecessary when a define item is given; with Nothing, only the tooltip is set.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objComboBox As System.Windows.Forms.ComboBox, _
                                      ByVal objLabelTitle As System.Windows.Forms.Label, ByRef objToolTip As ToolTip)
            Try
                Dim strToolTipMessage As String = Library.CResource.GetResource("ToolTipDefault_ComboBox", "", "")
                Dim strItemName As String = CTitle.GetItemName(objLabelTitle.Text)
                ' Replace removes every colon, not just the final one: "Mode:" becomes "Mode" and
                ' "A:B:" becomes "AB".
                If strItemName.EndsWith(":") Then
                    strItemName = strItemName.Replace(":", "")
                End If

                CTitle.DispToolTip(objComboBox, objToolTip, strItemName, strToolTipMessage)
                If Not (objDefineItem Is Nothing) Then
                    CTitle.DispNecessary(objDefineItem, objLabelTitle)
                End If
            Catch
                ' Errors are caught and surfaced as a message box naming the class instead of
                ' being raised to the caller.
                MessageBox.Show("CComboBox")
            End Try
        End Sub

    End Class

End Namespace
