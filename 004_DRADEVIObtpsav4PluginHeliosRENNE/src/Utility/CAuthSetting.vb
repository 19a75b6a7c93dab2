Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common


Namespace Utility

''' <summary>
''' Shared helpers for the user-authentication settings screen: flag checks that forward to the data
''' object, validation, the count adjustment for devices without a disk, and the dropdown lists. The
''' class declares no fields of its own.
''' </summary>
Public Class CAuthSetting

    ''' <summary>
    ''' Gets the edited flag of Auth Setting infomation. (Server Setting and Detail Setting is not included)
    ''' </summary>
    ''' <param name="objAuthSetting">Auth Setting object</param>
    ''' <returns>True if edited</returns>
    Public Shared Function IsEdited(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        ' The Is... functions here only forward to the matching method of the data object, so the
        ' argument must not be Nothing.
        Return objAuthSetting.IsEdited()
    End Function

    ''' <summary>
    ''' Gets the error flag of Auth Setting infomation.  (Server Setting and Detail Setting is not included)
    ''' </summary>
    ''' <param name="objAuthSetting">Auth Setting object</param>
    ''' <returns>True if error</returns>
    Public Shared Function IsError(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objAuthSetting.IsError()
    End Function

    ''' <summary>
    ''' Gets the edited flag of Auth Detail Setting infomation of Server setting param.
    ''' </summary>
    ''' <param name="objServerSetting">Server Setting object</param>
    ''' <returns>True if edited</returns>
    Public Shared Function IsDetailEdited(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objServerSetting.IsServerDetailEdited()
    End Function

    ''' <summary>
    ''' Gets the error flag of Auth Detail Setting infomation of Server setting param.
    ''' </summary>
    ''' <param name="objServerSetting">Server Setting object</param>
    ''' <returns>True if error</returns>
    Public Shared Function IsDetailError(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objServerSetting.IsServerDetailError()
    End Function

    ''' <summary>
    ''' Gets the edited falg of Server Setting infomation of Server setting param.
    ''' </summary>
    ''' <param name="objServerSetting">Server Setting object</param>
    ''' <returns>True if edited</returns>
    Public Shared Function IsDownEdited(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objServerSetting.IsServerDownEdited()
    End Function

    ''' <summary>
    ''' Gets the error falg of Server Setting infomation of Server setting param.
    ''' </summary>
    ''' <param name="objServerSetting">Server Setting object</param>
    ''' <returns>True if error</returns>
    Public Shared Function IsDownError(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objServerSetting.IsServerDownError()
    End Function

    ''' <summary>
    ''' Get error flag of Extension Server Setting.
    ''' </summary>
    ''' <param name="objAuthMode">Auth Setting object</param>
    ''' <returns>True if error</returns>
    Public Shared Function IsExtensionServerError(ByVal objAuthMode As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objAuthMode.IsExtensionServerError()
    End Function

    ''' <summary>
    ''' Get edited flag of Extension Server Setting.
    ''' </summary>
    ''' <param name="objAuthMode">Auth Setting object</param>
    ''' <returns>True if edited</returns>
    Public Shared Function IsExtensionServerEdited(ByVal objAuthMode As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objAuthMode.IsExtensionServerEdited()
    End Function

    ''' <summary>
    ''' Get error flag of Job Execution Balance Zero Setting.
    ''' </summary>
    ''' <param name="objAuthMode">Auth Setting object</param>
    ''' <returns>True if error</returns>
    Public Shared Function IsJobExecutionError(ByVal objAuthMode As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objAuthMode.IsJobExecutionError()
    End Function

    ''' <summary>
    ''' Get edited flag of Job Execution Balance Zero Setting.
    ''' </summary>
    ''' <param name="objAuthMode">Auth Setting object</param>
    ''' <returns>True if edited</returns>
    Public Shared Function IsJobExecutionEdited(ByVal objAuthMode As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        Return objAuthMode.IsJobExecutionEdited()
    End Function

    ''' <summary>
    ''' Valued if Simple Authenticate Mode is User Auth and Track.
    ''' </summary>
    Public Shared Function IsUserAuthAndTrack(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean
        If objAuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Valued if Auth type is Device and ExtServer
    ''' </summary>
    Public Shared Function IsDevAndExtServer(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode) As Boolean
        ' Exact match on the same literal that GetAuthTypeItemList and GetDefaultAuthTypeItemList
        ' test.
        If objAuthSetting.AuthType = "DeviceAndExtServer" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Validate the auth setting value.
    ''' Only main setting items without detail and server info.
    ''' </summary>
    Public Shared Function Validator(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting,
                                     ByVal objSecurity As DataObjectV719.Device.AdminSetting.Permanent.CSecurity,
                                     ByRef strErrorResource As String,
                                     ByRef strSecurityErrorResourceList() As String,
                                     ByRef objSecurityErrorItemList() As Define.Constant.Fixed.AUTH_SETTING,
                                     ByVal objSupportFunction As CSupportFunction) As Boolean

        ' Cleared first so a stale message is never returned. After a security failure it stays
        ' empty, and the errors appear only in the two lists.
        strErrorResource = ""

        ' Basic validation runs first. If it fails, the security check is skipped, the security
        ' lists keep the caller's contents, and EditFlag is not changed.
        If Not Validater.Execute(objAuthSetting, objSupportFunction.IsAllowIPFilterSetting) Then
            ' ErrorStatus and ErrorFormatPatternValue are read straight after the failing Execute,
            ' so they describe this call.
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
            Return False
        End If

        If Not SecurityValidator(objAuthSetting, objSecurity, strSecurityErrorResourceList, objSecurityErrorItemList) Then
            ' Only a security failure marks the object as in error here.
            objAuthSetting.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Error
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Generate the list of function permission value.
    ''' </summary>
    Public Shared Function GetFunctionTrueFalseBlackItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        ' Boolean.TrueString and FalseString are "True" and "False", so this three-way choice is
        ' stored as the text True, BlackOnly or False.
        listItem.Add(New CComboBoxListItem(Boolean.TrueString, CResource.GetResource("CommonFuncTFBCombo_True", "", "")))
        listItem.Add(New CComboBoxListItem("BlackOnly", CResource.GetResource("CommonFuncTFBCombo_BlackOnly", "", "")))
        listItem.Add(New CComboBoxListItem(Boolean.FalseString, CResource.GetResource("CommonFuncTFBCombo_False", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of Limit Action string.
    ''' </summary>
    Public Shared Function GetLimitActionItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("Passing", CResource.GetResource("LimitAction_Passing", "", "")))
        listItem.Add(New CComboBoxListItem("NoPassing", CResource.GetResource("LimitAction_NoPassing", "", "")))
        listItem.Add(New CComboBoxListItem("Delete", CResource.GetResource("LimitAction_Delete", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of NoBalance Job Execution.
    ''' </summary>
    Public Shared Function GetJobExecutionBalanceZeroList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("AllJobRestrict", CResource.GetResource("NoBalanceJobExecution_AllJobRestrict", "", "")))
        listItem.Add(New CComboBoxListItem("FreeJobPermit", CResource.GetResource("NoBalanceJobExecution_FreeJobPermit", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of Auth type name.
    ''' </summary>
    Public Shared Function GetAuthTypeItemList(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode) As ArrayList

        Dim listItem As New ArrayList
        ' With DeviceAndExtServer set, that is the only choice offered, so this list cannot switch
        ' to the other three types. For any other value, only those three are offered.
        If objAuthSetting.AuthType = "DeviceAndExtServer" Then ' Check the AuthType
            listItem.Add(New CComboBoxListItem("DeviceAndExtServer", CResource.GetResource("AuthType_DeviceAndExtServer", "", "")))
        Else
            listItem.Add(New CComboBoxListItem("Device", CResource.GetResource("AuthType_Device", "", "")))
            listItem.Add(New CComboBoxListItem("Server", CResource.GetResource("AuthType_Server", "", "")))
            listItem.Add(New CComboBoxListItem("DeviceAndServer", CResource.GetResource("AuthType_DeviceAndServer", "", "")))
        End If

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of Server type name.
    ''' </summary>
    Public Shared Function GetServerTypeItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("ActiveDirectory", CResource.GetResource("ServerType_ActiveDirectory", "", "")))
        listItem.Add(New CComboBoxListItem("Ntlm", CResource.GetResource("ServerType_Ntlm", "", "")))
        Return listItem

    End Function

    ''' <summary>
    ''' Valid the Items Effecct the Security.
    ''' </summary>
    ''' <param name="objAuthSetting">An AuthSetting instance.</param>
    ''' <param name="objSecurity">An Security instance.</param>
    ''' <param name="strErrorResource">List of resource keys of the errors found.</param>
    ''' <param name="objErrorItem">List of the items in error.</param>
    ''' <returns>True if valid.</returns>
    Public Shared Function SecurityValidator(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting,
                                             ByVal objSecurity As DataObjectV719.Device.AdminSetting.Permanent.CSecurity,
                                             ByRef strErrorResource() As String,
                                             ByRef objErrorItem() As Define.Constant.Fixed.AUTH_SETTING) As Boolean

        ' Check if Security Mode is off.
        If Not objSecurity.IsSerurityLevelHigh() Then
            ' When security is not high, the ByRef arrays are returned untouched. The same happens
            ' when no check fails.
            Return True
        End If

        ' Index counts the violations and marks the next free slot. Each ReDim Preserve sets the
        ' upper bound to Index and keeps the earlier entries, so the two arrays stay parallel:
        ' objErrorItem(i) is the item whose message key is strErrorResource(i).
        Dim Index As Integer = 0

        'No auth print must be invalid.
        If objAuthSetting.CommonMode.IsNoAuthPrintOn Then
            ReDim Preserve objErrorItem(Index)
            ReDim Preserve strErrorResource(Index)
            objErrorItem(Index) = Define.Constant.Fixed.AUTH_SETTING.CommonMode_NoAuthPrintOn
            strErrorResource(Index) = "Error_SecurityMode_BanNoAuthPrint"
            Index += 1
        End If
        'List on must be invalid.
        If objAuthSetting.AuthMode.IsListOn Then
            ReDim Preserve objErrorItem(Index)
            ReDim Preserve strErrorResource(Index)
            objErrorItem(Index) = Define.Constant.Fixed.AUTH_SETTING.AuthMode_ListOn
            strErrorResource(Index) = "Error_SecurityMode_BanUserListOn"
            Index += 1
        End If
        'Public User must be invalid.
        If objAuthSetting.AuthMode.IsPublicUser Then
            ReDim Preserve objErrorItem(Index)
            ReDim Preserve strErrorResource(Index)
            objErrorItem(Index) = Define.Constant.Fixed.AUTH_SETTING.AuthMode_PublicUser
            strErrorResource(Index) = "Error_SecurityMode_BanPublicUser"
            Index += 1
        End If
        ' Print Easy Auth must be invalid.
        If objAuthSetting.PrintEasyAuthentication.IsEnable Then
            ReDim Preserve objErrorItem(Index)
            ReDim Preserve strErrorResource(Index)
            objErrorItem(Index) = Define.Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationEnable
            strErrorResource(Index) = "Error_SecurityMode_BanPrintEasyAuthentication"
            Index += 1
        End If

        If Index > 0 Then
            Return False

        End If

        Return True

    End Function

    ''' <summary>
    ''' Update the SMB info setting.
    ''' </summary>
    Public Shared Sub UpdateSmbData(ByVal oAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)

        ' Overwrites NtlmDomain in place with its upper-case form.
        oAuthSetting.AuthMode.ServerSetting.NtlmDomain = CStringUtil.ConvertToUpper(oAuthSetting.AuthMode.ServerSetting.NtlmDomain)

    End Sub

    Public Shared Function IsEditedServerSetting(ByVal objServerSetting As DataObjectV719.Device.UserAuth.Parameter.CServerSetting) As Boolean

        ' Or, not OrElse, so IsEdited and IsModified are both always evaluated.
        Return objServerSetting.AuthenticationServerInfoList.IsEdited() Or objServerSetting.FunctionLimit.IsModified()

    End Function

    Public Shared Function IsErrorServerSetting(ByVal objServerSetting As DataObjectV719.Device.UserAuth.Parameter.CServerSetting) As Boolean

        Return objServerSetting.AuthenticationServerInfoList.IsError()

    End Function

    ''' <summary>
    ''' Returns True at the first section that differs from the original. Every compared section of
    ''' the target must be non-null, because Equals is called on it.
    ''' </summary>
    Public Shared Function DoChangeAuthSetting(ByVal objTargetAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal objOriginalAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As Boolean

        If Not objTargetAuthSetting.CommonMode.Equals(objOriginalAuthSetting.CommonMode) Then
            Return True
        End If
        If Not objTargetAuthSetting.AuthMode.Equals(objOriginalAuthSetting.AuthMode) Then
            Return True
        End If
        If Not objTargetAuthSetting.TrackMode.Equals(objOriginalAuthSetting.TrackMode) Then
            Return True
        End If
        If Not objTargetAuthSetting.UserAndTrack.Equals(objOriginalAuthSetting.UserAndTrack) Then
            Return True
        End If
        If Not objTargetAuthSetting.AuthAndPrintSetting.Equals(objOriginalAuthSetting.AuthAndPrintSetting) Then
            Return True
        End If
        ' Public user settings count only while public user is on in the target. Edits made to
        ' them while it is off are not reported as a change.
        If objTargetAuthSetting.AuthMode.IsPublicUser AndAlso Not objTargetAuthSetting.PublicUserSetting.Equals(objOriginalAuthSetting.PublicUserSetting) Then
            Return True
        End If
        ' Only the enable flag of Print Easy Authentication is compared; changes to its other
        ' fields do not count.
        If Not objTargetAuthSetting.PrintEasyAuthentication.IsEnable.Equals(objOriginalAuthSetting.PrintEasyAuthentication.IsEnable) Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Generate the list of color manage.
    ''' </summary>
    Public Shared Function GetUserAndTrackColorManageItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("Color", CResource.GetResource("ColorManageColor", "", "")))
        listItem.Add(New CComboBoxListItem("Black", CResource.GetResource("ColorManageBlack", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Adjust the no HDD default value.
    ''' </summary>
    ''' <param name="objAuthentication">An Authentication instance.</param>
    ''' <param name="bHddInstalled">Flag of Installing HDD.</param>
    Public Shared Sub UpdateAuthSettingForHdd(ByVal objAuthentication As DataObjectV719.Device.CAuthentication, ByVal bHddInstalled As Boolean)

        'HDD Installed
        If bHddInstalled = True Then
            Exit Sub
        End If

        'HDD Not Installed


        'User Logined Value.
        Try
            ' A null or non-numeric AssignedAuthUser makes Integer.Parse throw. The method then
            ' returns without changing anything, in every mode, including Off and TrackAuth.
            Integer.Parse(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
        Catch
            Exit Sub
        End Try

        Select Case objAuthentication.AuthSetting.SimpleAuthenticateMode

            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack

                ' The stored count is scaled down by ten before any limit is applied. VB's /
                ' yields a Double, and Convert.ToInt32 rounds halves to even, so the added 0.05
                ' makes x.5 round up. For example, 55 gives 5.55 and becomes 6, and 250 gives
                ' 25.05 and becomes 25.
                Dim intAssignedAuthUser As Integer = Convert.ToInt32(Integer.Parse(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) / 10 + 0.05)
                objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = intAssignedAuthUser.ToString()

                ' MaxEntry is compared as text, so these branches are taken only on an exact "100"
                ' or "50". Any other text, including a padded number, falls to the general branch.
                ' Here the scaled value is kept as it is, except that 0 is raised to 1 and the
                ' maximum is lowered by one.
                If objAuthentication.AuthCapability.MaxEntry.Equals("100") Then
                    If "0".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then
                        objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "1"
                    ElseIf "100".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then
                        objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "99"
                    End If
                ElseIf objAuthentication.AuthCapability.MaxEntry.Equals("50") Then
                    If "0".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then
                        objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "1"
                    ElseIf "50".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then
                        objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "49"
                    End If
                Else
                    ' MaxEntry must parse as an integer here. The Try above guards only
                    ' AssignedAuthUser, so a non-numeric MaxEntry throws out of this method.
                    Dim maxEntry As Integer = Integer.Parse(objAuthentication.AuthCapability.MaxEntry)
                    Dim authUserSetList As Integer = Integer.Parse(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
                    ' In this branch the scaled value is taken as a percentage of MaxEntry. For
                    ' example, MaxEntry 200 with a scaled value of 30 gives 2 * 30 = 60. Halves
                    ' round to even, so 2.5 becomes 2.
                    Dim actualAuthUser As Integer = Convert.ToInt32(maxEntry / 100 * Convert.ToDouble(authUserSetList))
                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToString(Convert.ToInt32(actualAuthUser))

                    ' The result is kept off 0 and off MaxEntry itself: 0 becomes 1, and a value
                    ' equal to MaxEntry becomes MaxEntry - 1. Both checks compare strings, which
                    ' works because the value was just produced by ToString.
                    If "0".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then
                        objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "1"
                    ElseIf objAuthentication.AuthCapability.MaxEntry.Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then
                        objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = (Convert.ToString(Integer.Parse(objAuthentication.AuthCapability.MaxEntry) - 1))
                    End If
                End If

            ' Pure user authentication assigns all entries to users by copying the MaxEntry text
            ' unchanged.
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuth
                objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = objAuthentication.AuthCapability.MaxEntry

            ' Without user authentication no entries are assigned. Modes not listed here keep the
            ' value they had after the parse check.
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackAuth, DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.Off
                objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "0"

        End Select

    End Sub

    ''' <summary>
    ''' Generate the list of Public User job exection type name.
    ''' </summary>
    Public Shared Function GetPublicUserJobList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("Print", CResource.GetResource("PublicUserJob_Print", "", "")))
        listItem.Add(New CComboBoxListItem("Store", CResource.GetResource("PublicUserJob_Store", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of Single auth and print action.
    ''' </summary>
    Public Shared Function GetAuthAndPrintActionList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("All", CResource.GetResource("AuthAndPrintAction_All", "", "")))
        listItem.Add(New CComboBoxListItem("Single", CResource.GetResource("AuthAndPrintAction_Single", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of auth default action.
    ''' </summary>
    Public Shared Function GetAuthDefaultActionList(ByVal _PrintAndForceToBasicDisplayEnable As Boolean) As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem("PrintAndMainDisplay", CResource.GetResource("AuthAndPrintAction_PrintAndMainDisplay", "", "")))
        listItem.Add(New CComboBoxListItem("MainDisplay", CResource.GetResource("AuthAndPrintAction_MainDisplay", "", "")))
        ' The third action is offered only when the caller passes True.
        If _PrintAndForceToBasicDisplayEnable Then
            listItem.Add(New CComboBoxListItem("PrintAndForceToBasicDisplay", CResource.GetResource("AuthAndPrintAction_PrintAndForceToBasicDisplay", "", "")))
        End If

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of Address Manual input.
    ''' </summary>
    Public Shared Function GetAddressManualInputList(ByVal blnMultiEdit As Boolean) As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        ' The blank entry is added first and only for multi-edit, so every other item's position
        ' shifts by one in that case.
        If blnMultiEdit Then
            listItem.Add(New CComboBoxListItem("", ""))
        End If
        listItem.Add(New CComboBoxListItem("On", CResource.GetResource("Permission", "", "")))
        listItem.Add(New CComboBoxListItem("FaxOnly", CResource.GetResource("FaxOnly", "", "")))
        listItem.Add(New CComboBoxListItem("Off", CResource.GetResource("Prohibition", "", "")))
        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of auth type name.
    ''' </summary>
    Public Shared Function GetDefaultAuthTypeItemList(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode) As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()

        If objAuthSetting.AuthType = "DeviceAndExtServer" Then ' Check the AuthType
            listItem.Add(New CComboBoxListItem("Device", CResource.GetResource("AuthType_Device", "", "")))
            ' The first argument is the setting value and the second the localized text shown. The
            ' value here differs from the Server entry used for the other auth types.
            listItem.Add(New CComboBoxListItem("ExtentionServer", CResource.GetResource("DefaultAuthType_ExtentionServer", "", "")))
        Else
            listItem.Add(New CComboBoxListItem("Device", CResource.GetResource("AuthType_Device", "", "")))
            listItem.Add(New CComboBoxListItem("Server", CResource.GetResource("AuthType_Server", "", "")))
        End If

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of Connect Type.
    ''' </summary>
    Public Shared Function GetConnectTypeItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()

        listItem.Add(New CComboBoxListItem(Boolean.TrueString, CResource.GetResource("ConnectEnabled", "", "")))
        listItem.Add(New CComboBoxListItem(Boolean.FalseString, CResource.GetResource("ConnectDisabled", "", "")))
        listItem.Add(New CComboBoxListItem("UserSelect", CResource.GetResource("ConnectUserSelect", "", "")))

        Return listItem

    End Function

    ''' <summary>
    ''' Generate the list of SelectLimitFunction.
    ''' </summary>
    Public Shared Function GetSelectLimitFunctionLoginItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()

        listItem.Add(New CComboBoxListItem("Off", CResource.GetResource("NotDemand", "", "")))
        listItem.Add(New CComboBoxListItem("On", CResource.GetResource("Demand", "", "")))

        Return listItem

    End Function

    Public Shared Function GetFunctionPermissionItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem(Boolean.TrueString, CResource.GetResource("Permission", "", "")))
        ' Reuses the False text of the three-way function list.
        listItem.Add(New CComboBoxListItem(Boolean.FalseString, CResource.GetResource("CommonFuncTFBCombo_False", "", "")))

        Return listItem

    End Function

    Public Shared Function GetCacheOperationItemList() As ArrayList

        Dim listItem As ArrayList
        listItem = New ArrayList()
        listItem.Add(New CComboBoxListItem(Boolean.TrueString, CResource.GetResource("DiscardCache", "", "")))
        listItem.Add(New CComboBoxListItem(Boolean.FalseString, CResource.GetResource("NotDiscardCache", "", "")))

        Return listItem

    End Function

End Class
End Namespace
