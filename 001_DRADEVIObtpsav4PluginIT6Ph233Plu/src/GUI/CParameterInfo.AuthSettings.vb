' Turns a device's authentication settings into display text and into yes/no decisions about which
' settings apply, and redraws open list views after related records are deleted. Most decision
' methods switch on one of two simple-mode enumerations on CAuthSetting, SimpleAuthenticateMode or
' SimpleAuthenticateMode_ZusBK, so most come in pairs with a _ZusBK variant. Others switch on the
' full AuthenticateMode enumeration or on the string AuthType of a CAuthMode. The delete handlers
' all go through UpdateListViewItem, which finds an open view in myAbstractMfpView by tree-item
' constant and redraws it. CreateListColumn rebuilds the class's column-definition fields from one
' CDevice.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AddressSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.DeviceSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AnalyzeLogSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
Imports CAuthSetting = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting

Namespace GUI

Partial Public Class CParameterInfo

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     Get a display string of CAuthSetting
    ''' </summary>
    ''' <param name="objAuthSetting">a reference of CAuthSetting </param>
    ''' <returns>the string of access type</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetAuthModeDisplayExpression(ByVal objAuthSetting As CAuthSetting) As String
        ' Any mode not listed falls to Case Else and returns CParameterInfo.EMPTY instead of a
        ' resource string, so callers get the same empty value for AuthCard and for an unknown
        ' mode.
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case CAuthSetting.EAuthModeSimple.None
                Return CResource.GetResource("AuthModeSimple_None")
            Case CAuthSetting.EAuthModeSimple.TrackAccount
                Return CResource.GetResource("AuthModeSimple_TrackAccount")
            Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly")
            Case CAuthSetting.EAuthModeSimple.UserAuth
                Return CResource.GetResource("AuthModeSimple_UserAuth")
            ' The combined mode reads its text from the resource key
            ' "AuthModeSimple_UserAuthAndTrack", not from a key built from the enum member name.
            Case CAuthSetting.EAuthModeSimple.UserAuth_And_TrackPasswordOnly 'BRADE-487, BRADE-616
                Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack")
            ' AuthCard is listed on its own but returns the same EMPTY value as Case Else.
            Case CAuthSetting.EAuthModeSimple.AuthCard
                Return CParameterInfo.EMPTY
            Case Else
                Return CParameterInfo.EMPTY
        End Select
    End Function
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     Get a display string of CAuthSetting
    ''' </summary>
    ''' <param name="objAuthSetting">a reference of CAuthSetting </param>
    ''' <returns>the string of access type</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetAuthModeDisplayExpression_ZusBK(ByVal objAuthSetting As CAuthSetting) As String
        ' Works like GetAuthModeDisplayExpression but over the larger _ZusBK enumeration. Several
        ' members share one resource key, so the text cannot tell them apart: ProgramKeySetting,
        ' for example, shows the same string as UserAuth.
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                Return CResource.GetResource("AuthModeSimple_None")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                Return CResource.GetResource("AuthModeSimple_TrackAccount")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly")
            ' Four _ZusBK members share the plain user-auth text.
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationOnly, _
                    CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLink, _
                    CAuthSetting.EAuthModeSimple_ZusBK.ProgramKeySetting
                Return CResource.GetResource("AuthModeSimple_UserAuth")
            ' TitleSetting shares the "user auth and track" text here. DoTrackSetting_ZusBK and
            ' DoUserSetting_ZusBK also both return True for it.
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack, _
                CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationAndTrack, _
                CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLinkAndTrack, _
                CAuthSetting.EAuthModeSimple_ZusBK.TitleSetting
                Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack")
            ' TextSetting returns EMPTY, the same as an unlisted value.
            Case CAuthSetting.EAuthModeSimple_ZusBK.TextSetting
                Return CParameterInfo.EMPTY
            Case Else
                Return CParameterInfo.EMPTY
        End Select
    End Function
    ''' <summary>
    ''' Decides from the CAuthMode's AuthType string, not from an enumeration. Any AuthType other
    ''' than the three literals below, including an empty string or Nothing, falls to Case Else and
    ''' returns True.
    ''' </summary>
    Public Function DoAuthServerSetting(ByVal objAuthSetting As CAuthMode) As Boolean
        Select Case objAuthSetting.AuthType
            ' The middle-server and device-plus-external-server types both return False, whatever
            ' the other properties hold.
            Case "MiddleServer"
                Return False
            Case "DeviceAndExtServer"
                Return False
            ' For "Server" the answer depends on IsMiddleServerUse. If IsMiddleServerUse is True
            ' the result is False; if it is False the result is True.
            Case "Server"
                If objAuthSetting.IsMiddleServerUse Then
                    Return False
                Else
                    Return True
                End If
            Case Else
                Return True
        End Select
    End Function
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     Check to do User setting
    ''' </summary>
    ''' <param name="objAuthSetting">a reference of CAuthSetting </param>
    ''' <returns>True if the user setting is to be done</returns>
    ''' -----------------------------------------------------------------------------
    Public Function DoUserSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
        ' Returns True only for the two modes that include user authentication, UserAuth and
        ' UserAuth_And_TrackPasswordOnly. Every other listed or unlisted mode returns False.
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case CAuthSetting.EAuthModeSimple.None
                Return False
            Case CAuthSetting.EAuthModeSimple.TrackAccount
                Return False
            Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                Return False
            Case CAuthSetting.EAuthModeSimple.UserAuth
                Return True
            Case CAuthSetting.EAuthModeSimple.UserAuth_And_TrackPasswordOnly 'BRADE-487, BRADE-616
                Return True
            Case CAuthSetting.EAuthModeSimple.AuthCard
                Return False
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' This is the _ZusBK counterpart of DoUserSetting. It returns True for exactly the eight modes
    ''' that GetAuthModeDisplayExpression_ZusBK shows as user auth or user auth and track, which
    ''' include ProgramKeySetting and TitleSetting. None, the two track-only modes, TextSetting,
    ''' AuthCard and any unlisted value return False.
    ''' </summary>
    Public Function DoUserSetting_ZusBK(ByVal objAuthSetting As CAuthSetting) As Boolean
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.ProgramKeySetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TitleSetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationOnly
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLink
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLinkAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TextSetting
                Return False
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Reads the full AuthenticateMode, not the simple mode. Six members count as server settings;
    ''' they are spread over two Case lines that give the same result. Any other mode returns False.
    ''' </summary>
    Public Function IsServerSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
        Select Case objAuthSetting.AuthenticateMode
            Case CAuthSetting.EAuthMode.ServerAuth, CAuthSetting.EAuthMode.MiddleServerAuth, CAuthSetting.EAuthMode.DeviceAndExtSvr
                Return True
            Case CAuthSetting.EAuthMode.ExtServerAuth, CAuthSetting.EAuthMode.ProgramKeySetting, CAuthSetting.EAuthMode.TitleSetting
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Both conditions must hold. The mode must be one of the six listed, and DeviceAuthMethod must
    ''' equal "CardAuth". This set differs from IsServerSetting's: it leaves out ExtServerAuth and
    ''' adds TextSetting. For example, ServerAuth with "CardAuth" returns True, while ExtServerAuth
    ''' with "CardAuth" returns False.
    ''' </summary>
    Public Function DoAuthLdapServerSetting(ByVal objAuthSetting As CAuthSetting, ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean
        Select Case objAuthSetting.AuthenticateMode
            Case CAuthSetting.EAuthMode.ServerAuth, CAuthSetting.EAuthMode.MiddleServerAuth, CAuthSetting.EAuthMode.DeviceAndExtSvr, _
                 CAuthSetting.EAuthMode.ProgramKeySetting, CAuthSetting.EAuthMode.TitleSetting, CAuthSetting.EAuthMode.TextSetting
                If objAuthDeviceSetting.DeviceAuthMethod = "CardAuth" Then
                    Return True
                Else
                    Return False
                End If
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Uses the same six-mode set as DoAuthLdapServerSetting and then returns the
    ''' PrintEasyAuthentication.IsEnable flag. For any other mode the flag is never read, so
    ''' PrintEasyAuthentication being Nothing can only raise an error for the listed modes.
    ''' </summary>
    Public Function DoPrintEasyAuthentication(ByVal objAuthSetting As CAuthSetting) As Boolean
        Select Case objAuthSetting.AuthenticateMode
            Case CAuthSetting.EAuthMode.ServerAuth, CAuthSetting.EAuthMode.MiddleServerAuth, CAuthSetting.EAuthMode.DeviceAndExtSvr, _
                 CAuthSetting.EAuthMode.ProgramKeySetting, CAuthSetting.EAuthMode.TitleSetting, CAuthSetting.EAuthMode.TextSetting
                If objAuthSetting.PrintEasyAuthentication.IsEnable Then
                    Return True
                Else
                    Return False
                End If
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Returns True for the modes that include tracking: TrackAccount, TrackPasswordOnly and the
    ''' combined user-auth-and-track mode. Plain UserAuth, AuthCard, None and unlisted values return
    ''' False.
    ''' </summary>
    Public Function DoTrackSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case CAuthSetting.EAuthModeSimple.None
                Return False
            Case CAuthSetting.EAuthModeSimple.TrackAccount
                Return True
            Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                Return True
            Case CAuthSetting.EAuthModeSimple.UserAuth
                Return False
            Case CAuthSetting.EAuthModeSimple.UserAuth_And_TrackPasswordOnly 'BRADE-487, BRADE-616
                Return True
            Case CAuthSetting.EAuthModeSimple.AuthCard
                Return False
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Returns True for the two track-only modes and for every mode whose display text includes
    ''' track, TitleSetting among them. UserAuth, TextSetting and None return False explicitly.
    ''' UserNumberNuthenticationOnly, UserInformationLink, ProgramKeySetting and AuthCard are not
    ''' listed, so Case Else returns False for them. The result is that DoUserSetting_ZusBK and this
    ''' method can both be True for the same mode, for example UserAuthAndTrack.
    ''' </summary>
    Public Function DoTrackSetting_ZusBK(ByVal objAuthSetting As CAuthSetting) As Boolean
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TitleSetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLinkAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TextSetting
                Return False
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Returns True for every listed _ZusBK mode except None, AuthCard and TextSetting. Unlisted
    ''' values also return True through Case Else.
    ''' </summary>
    Public Function DoAuthSetting(ByVal objAuthSetting As CAuthSetting, ByVal objAuthMode As CAuthMode) As Boolean
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.AuthCard
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationOnly
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLink
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLinkAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.ProgramKeySetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TitleSetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TextSetting
                Return False
            Case Else
                Return True
        End Select
    End Function
    ''' <summary>
    ''' Differs from DoAuthSetting in two places. AuthCard returns True here, and an unlisted simple
    ''' mode is decided by the CAuthMode type string instead of always returning True.
    ''' </summary>
    Public Function DoAuthSetting_ZusBK(ByVal objAuthSetting As CAuthSetting, ByVal objAuthMode As CAuthMode) As Boolean
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                Return False
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.AuthCard
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationOnly
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserNumberNuthenticationAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLink
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserInformationLinkAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.ProgramKeySetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TitleSetting
                Return True
            Case CAuthSetting.EAuthModeSimple_ZusBK.TextSetting
                Return False
            Case Else
                ' This fallback is reached only for simple modes not listed above. AuthType "None"
                ' or "ExtentionServer" returns False; any other string returns True. For example,
                ' an unlisted mode with AuthType "Server" returns True.
                Select Case objAuthMode.AuthType
                    Case "None"
                        Return False
                    Case "ExtentionServer"
                        Return False 'en 2520
                    Case Else
                        Return True
                End Select

        End Select
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     Check to show AuthDevice Information.
    ''' </summary>
    ''' <param name="objAuthDeviceSetting">a reference of CAuthDeviceSetting </param>
    ''' <returns>True if the auth device information is to be shown</returns>
    ''' -----------------------------------------------------------------------------
    Public Function ShowAuthDeviceInfo(ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean
        ' Returns True when the device uses biometric or card authentication. If both flags are
        ' False, it returns False.
        If objAuthDeviceSetting.IsBiometric OrElse objAuthDeviceSetting.IsCardAuth Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Compares against the literal "Server" only. Any other value, including an empty string,
    ''' returns False.
    ''' </summary>
    Public Function IsAuthTypeServer(ByVal strAuthType As String) As Boolean
        If strAuthType = "Server" Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' The server type is checked only when the auth type is "Server". An "ActiveDirectory" server
    ''' type with any other auth type still returns False.
    ''' </summary>
    Public Function IsActiveDirectory(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
        If strAuthType = "Server" Then
            If strServerType = "ActiveDirectory" Then
                Return True
            End If
            Return False
        End If
        Return False
    End Function
    ''' <summary>
    ''' Has the same two-step check as IsActiveDirectory, matching the server type "Ntlm".
    ''' </summary>
    Public Function IsNTLM(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
        If strAuthType = "Server" Then
            If strServerType = "Ntlm" Then
                Return True
            End If
            Return False
        End If
        Return False
    End Function
    ''' <summary>
    ''' Refreshes both the group view and the program-key view. Each refresh is skipped if that view
    ''' is not open.
    ''' </summary>
    Public Sub UpdateListViewByDeleteSpeedDial()
        UpdateListViewItem(CParameterInfo.TreeItem_GroupSetting)
        UpdateListViewItem(CParameterInfo.TreeItem_ProgramKeySetting)
    End Sub

    ''' <summary>
    ''' After a group abbreviation is deleted, only the program-key view is refreshed.
    ''' </summary>
    Public Sub UpdateListViewByDeleteGroupAbbr()
        UpdateListViewItem(CParameterInfo.TreeItem_ProgramKeySetting)
    End Sub

    ''' <summary>
    ''' These are the VLAN counterparts of the two handlers above, using the VLAN tree-item
    ''' constants.
    ''' </summary>
    Public Sub UpdateListViewByDeleteSpeedDialVLAN()
        UpdateListViewItem(CParameterInfo.TreeItem_GroupSettingVLAN)
        UpdateListViewItem(CParameterInfo.TreeItem_ProgramKeySettingVLAN)
    End Sub

    Public Sub UpdateListViewByDeleteGroupAbbrVLAN()
        UpdateListViewItem(CParameterInfo.TreeItem_ProgramKeySettingVLAN)
    End Sub

    ''' <summary>
    ''' After track authentication is deleted, only the user view is refreshed.
    ''' </summary>
    Public Sub UpdateListViewByDeleteTrackAuth()
        UpdateListViewItem(CParameterInfo.TreeItem_UserSetting)
    End Sub


    ''' <summary>
    ''' intFunctionItem is a tree-item constant. It serves both as the index into myAbstractMfpView
    ''' and as the Select key. If nothing is stored at that index, the call returns without doing
    ''' anything.
    ''' </summary>
    Private Sub UpdateListViewItem(ByVal intFunctionItem As Integer)
        If myAbstractMfpView(intFunctionItem) Is Nothing = True Then
            Return
        End If
        ' Each case converts the stored view to its concrete view type at the assignment, so a
        ' view of another type at that index would raise an InvalidCastException. A constant with
        ' no matching case does nothing.
        Select Case intFunctionItem
            Case CParameterInfo.TreeItem_GroupSetting
                Dim objMfpGroupSetting As MfpGroupSetting = myAbstractMfpView(intFunctionItem)
                'redisp
                objMfpGroupSetting.ReDispListView()
                ' For the group and program-key views, plain and VLAN, ReDispListView runs first
                ' and GetDataCount runs second.
                objMfpGroupSetting.GetDataCount()
            Case CParameterInfo.TreeItem_ProgramKeySetting
                Dim objMfpProgramKeySetting As MfpProgramKeySetting = myAbstractMfpView(intFunctionItem)
                'redisp
                objMfpProgramKeySetting.ReDispListView()
                objMfpProgramKeySetting.GetDataCount()
            Case CParameterInfo.TreeItem_GroupSettingVLAN
                Dim objMfpGroupSettingVLAN As MdiChild.AddressSettingVLAN.MfpGroupSettingVLAN = myAbstractMfpView(intFunctionItem)
                objMfpGroupSettingVLAN.ReDispListView()
                objMfpGroupSettingVLAN.GetDataCount()
            Case CParameterInfo.TreeItem_ProgramKeySettingVLAN
                Dim objMfpProgramKeySettingVLAN As MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN = myAbstractMfpView(intFunctionItem)
                objMfpProgramKeySettingVLAN.ReDispListView()
                objMfpProgramKeySettingVLAN.GetDataCount()
            Case CParameterInfo.TreeItem_UserSetting
                Dim objMfpUserSetting As MfpUserSetting = myAbstractMfpView(intFunctionItem)
                ' The user view gets DispListView only; GetDataCount is not called for it.
                objMfpUserSetting.DispListView()
        End Select
    End Sub


    ''' <summary>
    ''' Only a few column sets take input from the device. The mono-machine flag and
    ''' IsTrackTypePassword shape the track list, and the mono flag plus the two Sparrow SFP flags
    ''' shape the user lists. The other column sets are built without any device input.
    ''' </summary>
    Public Sub CreateListColumn(ByVal objDeviceInfo As CDevice)
        Dim blnIsMonoMachine As Boolean = objDeviceInfo.IsMonoMachine
        myTrackListColumn = CTrack.CreateListColumns(IsTrackTypePassword(objDeviceInfo), blnIsMonoMachine)
        myServerGroupInfoColumn = Utility.CServerGroupInfo.CreateListColumns()
        myUserListColumn = CUser.CreateListColumns(blnIsMonoMachine, objDeviceInfo.IsSparrow_1_2_SFP_Device, objDeviceInfo.IsSparrowBK_SFP_0)
        myAbbrListColumn = CAbbr.CreateListColumns()
        myGroupAbbrListColumn = CGroupAbbr.CreateListColumns()
        myProgramKeyListColumn = CProgramKey.CreateListColumns()
        myUserVLANListColumn = CUser.CreateListColumns(blnIsMonoMachine, objDeviceInfo.IsSparrow_1_2_SFP_Device, objDeviceInfo.IsSparrowBK_SFP_0)
        myUserVLANListColumn = CUser.CreateVLANListColumns(blnIsMonoMachine, objDeviceInfo.IsSparrow_1_2_SFP_Device, objDeviceInfo.IsSparrowBK_SFP_0)
        myPrefixSuffixListColumn = CPrefixSuffix.CreateListColumns()
        mySubjectListColumn = CSubjectContent.CreateListSubjectColumns()
        myContentListColumn = CSubjectContent.CreateListContentColumns()
        myBoxListColumn = CBox.CreateListColumns()
        myDeviceBasicInfoColumn = CDeviceBasicInfo.CreateBasicListColumns()
        myDeviceLastAccessInfoColumn = CDeviceBasicInfo.CreateLastAccessListColumns()
        myDeviceStatusInfoColumn = CDeviceBasicInfo.CreateDeviceStatusListColumns()
        myDeviceOptionInfoColumn = CDeviceSystemInfo.CreateListColumns()
        myDeviceFWVersionInfoColumn = CDeviceSystemInfo.CreateListColumns()
        myDeviceCounterInfoColumn = CDeviceCounterInfo.CreateListColumns()
        myRunSettingColumn = CRunSetting.CreateListColumns()
        myFingerVeinColumn = CFingerVein.CreateListColumns()
        myDomainNameListColumn = CAuthServerSetting.CreateListColumns()
        myICCServerGroupInfoListColumn = CAuthICCServerGroupInfo.CreateListColumns
        myICCServerGroupServerInfoListColumn = CAuthICCServerGroupServerInfo.CreateListColumns
        mySimpleServerGroupInfoListColumn = CAuthSimpleServerGroupInfo.CreateListColumns
        mySimpleServerGroupServerInfoListColumn = CAuthSimpleServerGroupServerInfo.CreateListColumns
        myServerGroupInfoListColumn = Utility.CServerGroupInfo.CreateListColumns
        myPageNameListColumn = CSubjectContent.CreateListPageNameColumns()
        myAddressRangeListColumn = CAddressRange.CreateListColumns()

    End Sub


    ''' <summary>
    ''' intWeekDay is passed directly as the index into myWeekDayName with no range check, so the
    ''' valid range is whatever that collection holds.
    ''' </summary>
    Public Function GetWeekDayName(ByVal intWeekDay As Integer) As String
        Return myWeekDayName(intWeekDay)
    End Function

End Class

End Namespace
