' Decides, for the parameter screen, which settings sections apply to a device's authentication
' setup, and redraws or rebuilds the list views that show those settings. Each yes/no function
' switches on one authentication value and maps it to True/False or to a resource text. That value
' is a simple-mode enum, the full mode enum, or an auth/server type string, and these functions
' share no state. The list routines find open views in myAbstractMfpView by tree-item index and
' redraw them after deletions. CreateListColumn refills the class's column fields from one device,
' and the week-day helpers read the myWeekDayName table.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AddressSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent

Namespace GUI

    Partial Public Class CParameterInfo


#Region "Method"
        ''' <summary>
        ''' Get DisplayExpression for Authentication Device mode from setting data.
        ''' </summary>
        ''' <param name="objAuthSetting">CAuthSetting object</param>
        ''' <returns>DisplayExpression</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function GetAuthModeDisplayExpression_ZusBK(ByVal objAuthSetting As CAuthSetting) As String

            ' Several simple modes share one label: four modes map to the plain user-auth text and
            ' four others to the user-auth-and-track text. Values with no Case here fall to Case
            ' Else and come out as an empty string; ExtServer and Others are among them.
            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.None
                    Return CResource.GetResource("AuthModeSimple_None", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.UserAuthOnly, _
                    CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_BarcodeJobAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_UserBarcode
                    Return CResource.GetResource("AuthModeSimple_UserAuth", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.CardAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.CardAuth_TrackAccount
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
                ' Note the crossed-over wording: TrackOnly gets the track-account text, and
                ' ForcedPrint gets the track-password-only text.
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackOnly
                    Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.ForcedPrint
                    Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case Else
                    'Nothing to do
            End Select

            ' Reached only through Case Else, so callers get String.Empty, not Nothing, for an
            ' unmapped mode.
            Return System.String.Empty
        End Function

        ''' <summary>
        ''' Check Authentication Server setting data need to set for callee.
        ''' </summary>
        ''' <param name="objAuthSetting">Authentication Mode data</param>
        ''' <returns>True or False</returns>
        ''' <remarks>True : Need Setting
        '''          False : No Setting</remarks>
        Public Function DoAuthServerSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode) As Boolean
            ' Only "MiddleServer", "DeviceAndExtServer" and a middle-server "Server" yield False;
            ' every other string yields True, including an unknown one. Example: AuthType "Server"
            ' with IsMiddleServerUse False skips the inner Return, leaves the Select and returns
            ' True below.
            Select Case objAuthSetting.AuthType
                Case "MiddleServer" 'Middle server
                    Return False
                Case "DeviceAndExtServer" 'Device and Apps
                    Return False
                Case "Server"
                    ' A "Server" setup that goes through the middle server is treated like
                    ' "MiddleServer" and needs no server settings.
                    If objAuthSetting.IsMiddleServerUse Then
                        Return False
                    End If
                Case Else
                    Return True
            End Select
            ' Reached only by "Server" without middle-server use, because every other branch
            ' returns inside the Select.
            Return True
        End Function

        ''' <summary>
        ''' Check User setting data need to set for callee.
        ''' </summary>
        ''' <param name="objAuthSetting">Authentication Mode data</param>
        ''' <returns></returns>
        ''' <remarks>True : Need Setting
        '''          False : No Setting</remarks>

        Public Function DoUserSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean

            ' Reads the plain SimpleAuthenticateMode, not the _ZusBK variant. Only UserAuth and
            ' UserBarcodeAuth need user settings; the explicit False cases give the same result as
            ' Case Else.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.None
                    Return False
                Case CAuthSetting.EAuthModeSimple.TrackOnly
                    Return False
                Case CAuthSetting.EAuthModeSimple.ForcedPrint
                    Return False
                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple.UserBarcodeAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple.Others
                    Return False
                Case Else
                    Return False
            End Select

        End Function

        ''' <summary>
        ''' Same decision over the wider _ZusBK enum. Besides UserAuth and UserBarcodeAuth, these
        ''' modes also need user settings: UserAuthOnly, CardAuth, CardAuth_TrackAccount,
        ''' DeviceAuth, DeviceAuth_UserBarcode and DeviceAuth_BarcodeJobAuth. None, TrackOnly,
        ''' ForcedPrint, Others and unlisted values such as ExtServer give False.
        ''' </summary>
        Public Function DoUserSetting_ZusBK(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean

            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.None
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackOnly
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.ForcedPrint
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_UserBarcode
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth_TrackAccount
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_BarcodeJobAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.Others
                    Return False
                Case Else
                    Return False
            End Select

        End Function

        ''' <summary>
        ''' Check Server setting data need to set for callee
        ''' </summary>
        ''' <param name="objAuthSetting">CAuthSetting object yêu cầu check </param>
        ''' <returns>True or False</returns>
        ''' <remarks>True : Need Setting
        '''          False : No Setting</remarks>
        Public Function IsServerSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
            ' Switches on the full AuthenticateMode, not a simple mode. Both True branches return
            ' the same value, so six modes in total need server settings. CardAuth is not among
            ' them and gets False, unlike in DoAuthLdapServerSetting.
            Select Case objAuthSetting.AuthenticateMode
                Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.UserAuth, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.CardAuth_TrackAccount, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.UserAuthOnly
                    Return True
                Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth_UserBarcode, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth, DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth_BarcodeJobAuth
                    Return True
                Case Else
                    Return False
            End Select
        End Function

        ''' <summary>
        ''' True only when both conditions hold. First, the mode must be one of six listed modes,
        ''' which include CardAuth but not DeviceAuth_UserBarcode. Second, the device's
        ''' DeviceAuthMethod must equal "CardAuth". Example: DeviceAuth with method "CardAuth" gives
        ''' True; the same mode with another method gives False, and so does an unlisted mode with
        ''' any method.
        ''' </summary>
        Public Function DoAuthLdapServerSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean
            Select Case objAuthSetting.AuthenticateMode
                Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.UserAuth, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.CardAuth_TrackAccount, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.UserAuthOnly, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth, DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth_BarcodeJobAuth, _
                    DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.CardAuth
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
        ''' Check PrintEasyAuthentication setting via Task Request 28066
        ''' </summary>
        ''' <returns>True : enable , False : disable</returns>
        ''' <remarks></remarks>
        Public Function DoPrintEasyAuthentication(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean

            ' Uses the same six-mode list as DoAuthLdapServerSetting, but the second condition is
            ' the PrintEasyAuthentication.IsEnable flag on the same setting object. An enabled
            ' flag under a mode outside the list still gives False.
            Select Case objAuthSetting.AuthenticateMode
                Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.UserAuth, _
                     DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.CardAuth_TrackAccount, _
                    DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.UserAuthOnly, _
                    DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth, DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth_BarcodeJobAuth, _
                    DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.CardAuth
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
        ''' Check Track setting data need to set for callee.
        ''' </summary>
        ''' <param name="objAuthSetting">Authentication Mode data</param>
        ''' <returns></returns>
        ''' <remarks>True : Need Setting
        '''          False : No Setting</remarks>
        Public Function DoTrackSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
            ' Plain-enum counterpart of DoTrackSetting_ZusBK. Track settings apply to TrackOnly,
            ' ForcedPrint and UserBarcodeAuth, while UserAuth gives False. Together with
            ' DoUserSetting, only UserBarcodeAuth turns on both the user and the track sections.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.None
                    Return False
                Case CAuthSetting.EAuthModeSimple.TrackOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple.ForcedPrint
                    Return True
                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return False
                Case CAuthSetting.EAuthModeSimple.UserBarcodeAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple.Others
                    Return False
                Case Else
                    Return False
            End Select
        End Function

        Public Function DoTrackSetting_ZusBK(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
            ' Over the _ZusBK enum, track settings also apply to CardAuth, CardAuth_TrackAccount
            ' and DeviceAuth. UserAuthOnly, DeviceAuth_UserBarcode and DeviceAuth_BarcodeJobAuth
            ' are not listed, so they reach Case Else and give False, although DoUserSetting_ZusBK
            ' returns True for them. Example: CardAuth gives True both here and in
            ' DoUserSetting_ZusBK, so both sections apply.
            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.None
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.ForcedPrint
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth_TrackAccount
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.Others
                    Return False
                Case Else
                    Return False
            End Select
        End Function

        ''' <summary>
        ''' Check Authentication setting data need to set for callee.
        ''' </summary>
        ''' <param name="objAuthSetting">Authentication Mode data</param>
        ''' <returns>True : Need Setting 
        '''          False : No Setting</returns>
        ''' <remarks></remarks>
        Public Function DoAuthSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal objAuthMode As CAuthMode) As Boolean

            ' Switches on SimpleAuthenticateMode_ZusBK. Only None, ExtServer and Others give
            ' False; every other listed mode gives True.
            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.None
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.ForcedPrint
                    Return True
                ' ExtServer is the one listed mode on which this function and DoAuthSetting_ZusBK
                ' disagree: False here, True there.
                Case CAuthSetting.EAuthModeSimple_ZusBK.ExtServer
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_BarcodeJobAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_UserBarcode
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth_TrackAccount
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.Others
                    Return False
                Case Else
                    Return True 'Code will not reach here.
            End Select

        End Function

        ''' <summary>
        ''' Differs from DoAuthSetting in two places: ExtServer gives True here, and a value outside
        ''' the listed cases is settled by objAuthMode.AuthType instead of defaulting to True.
        ''' </summary>
        Public Function DoAuthSetting_ZusBK(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal objAuthMode As CAuthMode) As Boolean

            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.None
                    Return False
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.ForcedPrint
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.ExtServer
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_BarcodeJobAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAuth_UserBarcode
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.CardAuth_TrackAccount
                    Return True
                Case CAuthSetting.EAuthModeSimple_ZusBK.Others
                    Return False
                Case Else
                    ' Fallback for unlisted simple modes. An AuthType of "None" or
                    ' "ExtentionServer" gives False, and any other type string gives True.
                    Select Case objAuthMode.AuthType
                        Case "None"
                            Return False
                        Case "ExtentionServer"
                            Return False
                        Case Else
                            Return True
                    End Select
            End Select

        End Function


        ''' <summary>
        ''' Check Show Authentication device setting data for callee.
        ''' </summary>
        ''' <param name="objAuthDeviceSetting">Authentication device data</param>
        ''' <returns></returns>
        ''' <remarks>True : Show 
        '''          False : No show</remarks>
        Public Function ShowAuthDeviceInfo(ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean
            'Case Biometric or CardAuth: Show
            If objAuthDeviceSetting.IsBiometric OrElse _
                objAuthDeviceSetting.IsCardAuth Then
                ' OrElse stops after IsBiometric when that is True, so IsCardAuth is read only for
                ' non-biometric devices.
                Return True
            Else 'other
                Return False
            End If
        End Function

        ''' <summary>
        ''' Check Authentication type is Server or Not
        ''' </summary>
        ''' <param name="strAuthType">Authentication type</param>
        ''' <returns>True or False</returns>
        ''' <remarks></remarks>
        Public Function IsAuthTypeServer(ByVal strAuthType As String) As Boolean
            'Case Server
            If strAuthType = "Server" Then 'Server option only for OSA20, 20.1, 20.2
                ' Only the string "Server" counts. IsActiveDirectory and IsNTLM make this same
                ' test before they look at the server type.
                Return True
            Else
                Return False
            End If

        End Function

        ''' <summary>
        ''' Check Authentication type is Server with ActiveDirectory or Not
        ''' </summary>
        ''' <param name="strAuthType">Authentication type</param>
        ''' <param name="strServerType">Server type</param>
        ''' <returns>True or False</returns>
        ''' <remarks></remarks>
        Public Function IsActiveDirectory(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
            'Case Server
            If strAuthType = "Server" Then 'Server option only for OSA20, 20.1, 20.2
                'Case ActiveDirectory
                If strServerType = "ActiveDirectory" Then
                    ' Both strings must match. A server type of "ActiveDirectory" under any other
                    ' auth type still gives False.
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        End Function

        ''' <summary>
        ''' Check Authentication type is Server with NTLM or Not
        ''' </summary>
        ''' <param name="strAuthType">Authentication type</param>
        ''' <param name="strServerType">Server type</param>
        ''' <returns>True or False</returns>
        ''' <remarks></remarks>
        Public Function IsNTLM(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
            'Case Server
            If strAuthType = "Server" Then 'Server option only for OSA20, 20.1, 20.2
                'Case NTLM
                If strServerType = "Ntlm" Then
                    ' Example: ("Server", "Ntlm") gives True, while ("Server", "ActiveDirectory")
                    ' gives False here but True in IsActiveDirectory.
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        End Function

        ''' <summary>
        ''' ListView相関T;ý
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub UpdateListViewByDeleteSpeedDial()
            ' The group slot is refreshed as an MfpGroupSetting in UpdateListViewItem. Program keys
            ' are refreshed afterwards because they are listed after the groups.
            UpdateListViewItem(TreeItem_GroupSetting)
            UpdateListViewItem(TreeItem_ProgramKeySetting)
        End Sub

        ''' <summary>
        ''' ListView相関T;ý
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub UpdateListViewByDeleteGroupAbbr()

            ' After a group abbreviation is deleted, only the program-key view is refreshed;
            ' unlike UpdateListViewByDeleteSpeedDial, the group view is left as it is.
            UpdateListViewItem(TreeItem_ProgramKeySetting)
        End Sub

        ''' <summary>
        ''' ListView相関T;ý
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub UpdateListViewByDeleteSpeedDialVLAN()
            ' VLAN counterpart of UpdateListViewByDeleteSpeedDial. It refreshes groups first and
            ' then program keys, using the VLAN tree slots.
            UpdateListViewItem(TreeItem_GroupSettingVLAN)
            UpdateListViewItem(TreeItem_ProgramKeySettingVLAN)
        End Sub

        ''' <summary>
        ''' ListView相関T;ý
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub UpdateListViewByDeleteGroupAbbrVLAN()
            ' VLAN counterpart of UpdateListViewByDeleteGroupAbbr; only the VLAN program-key view
            ' is refreshed.
            UpdateListViewItem(TreeItem_ProgramKeySettingVLAN)
        End Sub

        ''' <summary>
        ''' ListView相関T;ý
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub UpdateListViewByDeleteTrackAuth()
            ' The user slot holds the user view; see UpdateListViewItem.
            UpdateListViewItem(TreeItem_UserSetting)
        End Sub

        ''' <summary>
        ''' ListView相関UpDatefunciton
        ''' </summary>
        ''' <param name="intFunctionItem">intFunctionItem</param>
        ''' <remarks></remarks>
        Private Sub UpdateListViewItem(ByVal intFunctionItem As Integer)

            ' myAbstractMfpView is indexed by tree-item constant, and an entry may be Nothing;
            ' such a slot is skipped, so the call refreshes nothing. intFunctionItem must also lie
            ' within the bounds of that array.
            If myAbstractMfpView(intFunctionItem) IsNot Nothing Then
                ' Select Case takes the first matching Case, so of two equal constants only the
                ' earlier branch would run. Indexes not named here are ignored.
                Select Case intFunctionItem
                    ' The address-info and address-setting slots match here, but their branches
                    ' are empty, so they get no refresh.
                    Case TreeItem_AddressInfo
                    Case TreeItem_AddressSetting
                    Case TreeItem_GroupSetting
                        Dim objFunc As MdiChild.AddressSetting.MfpGroupSetting
                        ' DirectCast throws InvalidCastException if the slot holds a view of
                        ' another type. Each tree-item constant must therefore map to the view
                        ' class cast in its branch.
                        objFunc = DirectCast(myAbstractMfpView(intFunctionItem), MdiChild.AddressSetting.MfpGroupSetting)
                        ' The list is redrawn, then GetDataCount is called on the same view. The
                        ' plain and VLAN group and program-key views all follow this two-call
                        ' pattern.
                        objFunc.ReDispListView()
                        objFunc.GetDataCount()
                    Case TreeItem_ProgramKeySetting
                        Dim objFunc As MdiChild.AddressSetting.MfpProgramKeySetting
                        objFunc = DirectCast(myAbstractMfpView(intFunctionItem), MdiChild.AddressSetting.MfpProgramKeySetting)
                        objFunc.ReDispListView()
                        objFunc.GetDataCount()
                    Case TreeItem_GroupSettingVLAN
                        Dim objFunc As MdiChild.AddressSettingVLAN.MfpGroupSettingVLAN
                        objFunc = DirectCast(myAbstractMfpView(intFunctionItem), MdiChild.AddressSettingVLAN.MfpGroupSettingVLAN)
                        objFunc.ReDispListView()
                        objFunc.GetDataCount()
                    Case TreeItem_ProgramKeySettingVLAN
                        Dim objFunc As MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN
                        objFunc = DirectCast(myAbstractMfpView(intFunctionItem), MdiChild.AddressSettingVLAN.MfpProgramKeySettingVLAN)
                        objFunc.ReDispListView()
                        objFunc.GetDataCount()
                    Case TreeItem_UserSetting
                        Dim objFunc As MdiChild.AuthSetting.MfpUserSetting
                        objFunc = DirectCast(myAbstractMfpView(intFunctionItem), MdiChild.AuthSetting.MfpUserSetting)
                        ' The user view is refreshed with DispListView alone, with no GetDataCount
                        ' call.
                        objFunc.DispListView()
                End Select
            End If

        End Sub

        ''' <summary>
        ''' List develing設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub CreateListColumn(ByVal objDeviceInfo As DataObjectV719.CDevice)
            ' IsMonoMachine is read once and passed to the track, user and VLAN user column
            ' builders, so all three are built with the same flag.
            Dim isMonoMachine As Boolean = objDeviceInfo.IsMonoMachine
            ' Track columns also depend on IsTrackTypePassword for this device, so the track
            ' column set can differ from one device to another.
            myTrackListColumn = Utility.CTrack.CreateListColumns(IsTrackTypePassword(objDeviceInfo), isMonoMachine)

            ' Every column field is reassigned on each call, so calling this for another device
            ' replaces every column set built here.
            myServerGroupInfoColumn = Utility.CServerGroupInfo.CreateListColumns()                              'Add v4.1 Server Group
            myUserListColumn = Utility.CUser.CreateListColumns(isMonoMachine)
            myAbbrListColumn = Utility.CAbbr.CreateListColumns()
            myGroupAbbrListColumn = Utility.CGroupAbbr.CreateListColumns()
            myProgramKeyListColumn = Utility.CProgramKey.CreateListColumns()

            myUserVLANListColumn = Utility.CUser.CreateListColumns(isMonoMachine)
            myUserVLANListColumn = Utility.CUser.CreateVLANListColumns(isMonoMachine)
            myPrefixSuffixListColumn = Utility.CPrefixSuffix.CreateListColumns()
            mySubjectListColumn = Utility.CSubjectContent.CreateListSubjectColumns()
            myContentListColumn = Utility.CSubjectContent.CreateListContentColumns()
            myBoxListColumn = Utility.CBox.CreateListColumns()
            ' = 3.Ñ’??Status ADD
            myDeviceBasicInfoColumn = Utility.CDeviceBasicInfo.CreateBasicListColumns()
            myDeviceLastAccessInfoColumn = Utility.CDeviceBasicInfo.CreateLastAccessListColumns()
            myDeviceStatusInfoColumn = Utility.CDeviceBasicInfo.CreateDeviceStatusListColumns()
            myDeviceOptionInfoColumn = Utility.CDeviceSystemInfo.CreateListColumns()
            myDeviceFWVersionInfoColumn = Utility.CDeviceSystemInfo.CreateListColumns()
            ' Counter columns come from their own builder in CDeviceCounterInfo.
            myDeviceCounterInfoColumn = Utility.CDeviceCounterInfo.CreateListColumns()
            ' = 3. ADD
            ' = 4. ADD
            myRunSettingColumn = Utility.CRunSetting.CreateListColumns()
            ' = 4. ADD
            '[Finger Vein]
            myFingerVeinColumn = Utility.CFingerVein.CreateListColumns()
            myDomainNameListColumn = Utility.CAuthServerSetting.CreateListColumns()
            ' The ICC and the simple server groups each get two column sets, one for the group
            ' list and one for the servers inside a group.
            myICCServerGroupInfoListColumn = Utility.CAuthICCServerGroupInfo.CreateListColumns()                                 'Add v4.1 AuthSimpleServerGroupInfo
            myICCServerGroupServerInfoListColumn = Utility.CAuthICCServerGroupServerInfo.CreateListColumns()                      'Add v4.1 AuthSimpleServerGroupServerInfo

            mySimpleServerGroupInfoListColumn = Utility.CAuthSimpleServerGroupInfo.CreateListColumns()
            mySimpleServerGroupServerInfoListColumn = Utility.CAuthSimpleServerGroupServerInfo.CreateListColumns()

            ' myServerGroupInfoListColumn is filled by a separate call to the same builder used
            ' earlier for myServerGroupInfoColumn.
            myServerGroupInfoListColumn = Utility.CServerGroupInfo.CreateListColumns()
            myPageNameListColumn = Utility.CSubjectContent.CreateListPageNameColumns()
            myAddressRangeListColumn = Utility.CAddressRange.CreateListColumns()

        End Sub

        ''' <summary>
        ''' Get Week day name via int weekDay.
        ''' </summary>
        ''' <param name="intWeekDay">week day</param>
        ''' <returns>week day name</returns>
        ''' <remarks></remarks>
        Public Function GetWeekDayName(ByVal intWeekDay As Integer) As String
            ' The index goes straight into myWeekDayName with no range check, so intWeekDay must
            ' be a valid index of that table or the lookup throws.
            Return myWeekDayName(intWeekDay)
        End Function

        ''' <summary>
        ''' Get Week day name via String Date follow Format "yyyy/MM/dd"
        ''' </summary>
        ''' <param name="strDate">String date</param>
        ''' <returns>Week day name</returns>
        ''' <remarks></remarks>
        Public Function GetWeekDayNameByDate(ByVal strDate As String) As String
            ' IsDate guards the conversion, so an unparsable string returns String.Empty instead
            ' of throwing. Convert.ToDateTime parses with the current culture, so the "yyyy/MM/dd"
            ' form is not enforced. DayOfWeek converts to 0 for Sunday through 6 for Saturday; a
            ' Wednesday date looks up index 3.
            If IsDate(strDate) Then
                Return GetWeekDayName(Convert.ToDateTime(strDate).DayOfWeek)
            End If
            Return String.Empty
        End Function

        ' =3. ADD
        Public Sub UpDateIpfilteringTree(ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' Both IP filtering views must already be in myAbstractMfpView. This routine has no
            ' Nothing check like the one in UpdateListViewItem.
            Dim objAdmissionView As MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting
            objAdmissionView = DirectCast(myAbstractMfpView(TreeItem_IpFilterAdmission), MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting)
            ' Each view first reloads its controls from the same admin setting, then ReviewSubItem
            ' runs. The admission view is handled before the rejection view.
            objAdmissionView.ResetObjectToGUI(objDeviceAdminSetting)
            objAdmissionView.ReviewSubItem()


            Dim objRejectionView As MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting
            objRejectionView = DirectCast(myAbstractMfpView(TreeItem_IpFilterRejection), MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting)
            objRejectionView.ResetObjectToGUI(objDeviceAdminSetting)
            objRejectionView.ReviewSubItem()

        End Sub
#End Region

    End Class
End Namespace
