' Turns values read from device and authentication setting objects into localized display text for
' the authentication-restore wizard. Every member is Shared and stateless: it maps an enum, a
' string code or a Boolean to a resource key and looks the key up through CResource.GetResource.
' Values with no mapping mostly produce an empty string, so callers show a blank rather than fail.
' A few members instead pass data through or answer a yes/no question about a device setting.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.AuthRestore
Public Class CWizardResource
    ''' <summary>
    ''' UserAuthAndExtServer and any unmatched mode deliberately yield "", the same as Case Else.
    ''' </summary>
    Public Shared Function GetAuthModeDisplayExpression(ByVal objAuthSetting As CAuthSetting) As String
        Dim strExpression As String
        strExpression = ""
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case CAuthSetting.EAuthModeSimple.None
                strExpression = CResource.GetResource("AuthModeSimple_None", "", "")
            Case CAuthSetting.EAuthModeSimple.TrackAccount
                strExpression = CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
            Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                strExpression = CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
            Case CAuthSetting.EAuthModeSimple.UserAuth
                strExpression = CResource.GetResource("AuthModeSimple_UserAuth", "", "")
            Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                strExpression = CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
            Case CAuthSetting.EAuthModeSimple.UserAuthAndExtServer
                strExpression = ""
            Case Else
                strExpression = ""
        End Select
        Return strExpression
    End Function
    ''' <summary>
    ''' Like GetAuthModeDisplayExpression, but reads the _ZusBK mode property and enum, which add
    ''' server and external-server combinations with their own resource keys. UserAuthAndExtServer
    ''' still yields "".
    ''' </summary>
    Public Shared Function GetAuthModeDisplayExpression_ZusBK(ByVal objAuthSetting As CAuthSetting) As String
        Dim strExpression As String
        strExpression = ""
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                strExpression = CResource.GetResource("AuthModeSimple_None", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                strExpression = CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                strExpression = CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth
                strExpression = CResource.GetResource("AuthModeSimple_UserAuth", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
                strExpression = CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAndExtServer
                strExpression = CResource.GetResource("AuthModeSimple_DeviceAndExtServer", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrackAndExtServer
                strExpression = CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndExtServer", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.Server
                strExpression = CResource.GetResource("AuthModeSimple_Server", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAndServer
                strExpression = CResource.GetResource("AuthModeSimple_TrackAndServer", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndServer
                strExpression = CResource.GetResource("AuthModeSimple_UserAuthAndServer", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrackAndServer
                strExpression = CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndServer", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndExtServer
                strExpression = ""
            Case Else
                strExpression = ""
        End Select
        Return strExpression
    End Function
    ''' <summary>
    ''' Formats the user maximum first, then the track maximum. For example, 1000 users and 500
    ''' tracks give "1000 / 500".
    ''' </summary>
    Public Shared Function GetUSerCounter(ByVal objAuthentication As CAuthentication) As String
        Dim intMaxCount_Track As Integer = Utility.CTrack.GetMaxCount(objAuthentication)
        Dim intMaxCount_User As Integer = Utility.CUser.GetMaxCount(objAuthentication)
        Return intMaxCount_User.ToString & " / " & intMaxCount_Track.ToString
    End Function
    ''' <summary>
    ''' Codes are matched exactly, so "passing" or Nothing fall to Case Else and give "".
    ''' </summary>
    Public Shared Function GetLimitAction(ByVal strLimitAction As String) As String
        Dim strExpression As String
        strExpression = ""
        Select Case strLimitAction
            Case "Passing"
                strExpression = CResource.GetResource("LimitAction_Passing", "", "")
            Case "NoPassing"
                strExpression = CResource.GetResource("LimitAction_NoPassing", "", "")
            Case "Delete"
                strExpression = CResource.GetResource("LimitAction_Delete", "", "")
            Case Else
                strExpression = ""
        End Select
        Return strExpression
    End Function
    ''' <summary>
    ''' The second argument is read only when the first is True, so it must then be non-null or
    ''' Equals throws. For example, (True, "UserSelect") gives the user-select text, (True, anything
    ''' else) gives enabled, and False gives disabled.
    ''' </summary>
    Public Shared Function GetWithUserAuthentication(ByVal blnWithUserAuthentication As Boolean, ByVal sCanWithUserAuthentication As String) As String
        If blnWithUserAuthentication = True Then
            If sCanWithUserAuthentication.Equals("UserSelect") = True Then
                Return CResource.GetResource("ConnectUserSelect", "", "")
            Else
                Return CResource.GetResource("ConnectEnabled", "", "")
            End If
        Else
            Return CResource.GetResource("ConnectDisabled", "", "")
        End If
    End Function
    ''' <summary>
    ''' Maps the flag to the Anonymous_YES or Anonymous_NO resource text.
    ''' </summary>
    Public Shared Function GetLogoutDisplaySetting(ByVal blnLogoutDisplaySetting As Boolean) As String
        If blnLogoutDisplaySetting = True Then
            Return CResource.GetResource("Anonymous_YES", "", "")
        Else
            Return CResource.GetResource("Anonymous_NO", "", "")
        End If
    End Function
    ''' <summary>
    ''' True gives the limited message and False the not-limited one.
    ''' </summary>
    Public Shared Function GetSendAddressLimit(ByVal blnSendAddressLimit As Boolean) As String
        If blnSendAddressLimit = True Then
            Return CResource.GetResource("LimitsMessage", "", "")
        Else
            Return CResource.GetResource("NotLimitsMessage", "", "")
        End If
    End Function

    '20170817 start touch panel custom
    Public Shared Function GetEnableDisable(ByVal blnState As Boolean) As String
        If blnState = True Then
            Return CResource.GetResource("Enabled", "", "")
        Else
            Return CResource.GetResource("Disabled", "", "")
        End If
    End Function
    Public Shared Function GetUseDoNotUse(ByVal blnState As Boolean) As String
        If blnState = True Then
            Return CResource.GetResource("DoUse", "", "")
        Else
            Return CResource.GetResource("DoNotUse", "", "")
        End If
    End Function
    Public Shared Function GetPermissionDisapproval(ByVal blnState As Boolean) As String
        If blnState = True Then
            Return CResource.GetResource("Permission", "", "")
        Else
            Return CResource.GetResource("Disapproval", "", "")
        End If
    End Function

    ''' <summary>
    ''' Boolean.TryParse accepts "true" or "false" in any case. Other text is compared upper-cased
    ''' to BLACKONLY, so "blackonly" gives the black-only text, and anything else, such as "1",
    ''' gives "". A null argument passes TryParse as unparsable and then throws on ToUpper.
    ''' </summary>
    Public Shared Function GetEnableDisableBlackOnly(ByVal strState As String) As String
        Dim blnValue As Boolean = False
        If Boolean.TryParse(strState, blnValue) = True Then
            If blnValue = True Then
                Return CResource.GetResource("Enabled", "", "")
            Else
                Return CResource.GetResource("Disabled", "", "")
            End If
        Else
            If strState.ToUpper.Equals("BlackOnly".ToUpper) = True Then
                Return CResource.GetResource("EnableBlackOnly", "", "")
            Else
                Return ""
            End If
        End If
    End Function

    ''' <summary>
    ''' Only "true" in any letter case counts as installed. Because Equals is exact, " True" or "1"
    ''' report not installed, and a null argument throws.
    ''' </summary>
    Public Shared Function IsInstaled(ByVal strState As String) As String
        Dim blnValue As Boolean = strState.ToUpper.Equals(Boolean.TrueString.ToUpper)
        If blnValue = True Then
            Return CResource.GetResource("Message_DeviceOption_Installed", "", "")
        Else
            Return CResource.GetResource("Message_DeviceOption_NotInstalled", "", "")
        End If
    End Function

    Public Shared Function IsInstaled(ByVal blnState As Boolean) As String
        If blnState = True Then
            Return CResource.GetResource("Message_DeviceOption_Installed", "", "")
        Else
            Return CResource.GetResource("Message_DeviceOption_NotInstalled", "", "")
        End If
    End Function
    '20170817 end touch panel custom
    Public Shared Function GetAuthType(ByVal strAuthType As String) As String
        Dim strExpression As String
        strExpression = ""
        Select Case strAuthType
            Case "Device"
                strExpression = CResource.GetResource("AuthType_Device", "", "")
            Case "Server"
                strExpression = CResource.GetResource("AuthType_Server", "", "")
            Case "DeviceAndServer"
                strExpression = CResource.GetResource("AuthType_DeviceAndServer", "", "")
            Case "DeviceAndExtServer"
                strExpression = CResource.GetResource("AuthModeSimple_UserAuthAndExtServer", "", "")
            Case Else
                strExpression = ""
        End Select
        Return strExpression
    End Function

    ' Update 20140919 Add start
    Public Shared Function IsSupportSipFax(ByVal objDeviceAdminSetting As CDeviceAdminSetting) As Boolean
        Try
            Return False
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Any exception from the long property chain, for example a missing sub-object, gives False.
    ''' Example: no fax support, but prefix/suffix is on, the HDD is installed and TypeInfo is
    ''' "IPAddressFax", so the result is True. With fax support but another TypeInfo, the result is
    ''' False.
    ''' </summary>
    Public Shared Function IsSupportIPAddressFax(ByVal objDeviceAdminSetting As CDeviceAdminSetting) As Boolean
        Try
            If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax OrElse _
               (objDeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix AndAlso _
                objDeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled) Then
                If objDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                    Return True
                End If
                Return False
            End If
            Return False
        Catch
            Return False
        End Try
    End Function
    ' Update 20140919 Add end

    ' Abstract: get Authentication method for Device of Autherization
    Public Shared Function GetAuthMethod(ByVal strDeviceAuthMethod As String) As String
        Dim strExpression As String
        Select Case strDeviceAuthMethod
            Case "None"
                strExpression = CResource.GetResource("DeviceAuthMethod_None", "", "")
            Case "BiometricAuth"
                strExpression = CResource.GetResource("DeviceAuthMethod_BiometricAuth", "", "")
            Case "CardAuth"
                strExpression = CResource.GetResource("DeviceAuthMethod_CardAuth", "", "")
            Case Else
                strExpression = ""
        End Select
        Return strExpression
    End Function

    ' Abstract: get PublicBox Limit
    Public Shared Function GetPublicBoxLimit(ByVal isLimitOn As Boolean, ByVal strLimit As String) As String
        If isLimitOn = True Then
            Return CResource.GetResource("Enabled", "", "") & ":" & strLimit
        Else
            Return CResource.GetResource("Disabled", "", "")
        End If
    End Function

    ' Abstract: get Authentication method for Device
    Public Shared Function GetAuthMethod_Type(ByVal AuthDeviceSetting As Permanent.CAuthDeviceSetting) As String
        Dim strExpression As String = ""
        Select Case AuthDeviceSetting.DeviceAuthMethod
            Case "BiometricAuth"
                If AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMulti" Then
                    Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti", "", "")
                Else
                End If
            Case "CardAuth"
                If AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardOnly" Then
                    Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly", "", "")
                Else
                End If
            Case Else
                strExpression = ""
        End Select
        Select Case AuthDeviceSetting.DeviceAuthMethod
            Case "BiometricAuth"
                If AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnOne" Then
                    Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne", "", "")
                Else
                    If AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMultiPINCodeAuth" Then
                        Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMultiPINCodeAuth", "", "")
                    End If
                End If
                Return ""
            Case "CardAuth"
                If AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardWithPassword" Then
                    Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword", "", "")
                Else
                    If AuthDeviceSetting.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth" Then
                        Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_ICCardAuthPINCodeAuth", "", "")
                    End If
                End If
                Return ""
            Case Else
                Return ""
        End Select
    End Function

    ' Abstract: get Data Exchange and Sharing: Hold Printer Job on Device when Exceeding User Limitation
    Public Shared Function GetHoldPrinter(ByVal strPrinterJobStoreMode As String) As String
        Dim strExpression As String
        If strPrinterJobStoreMode = "On" Then
            strExpression = CResource.GetResource("DoUse", "", "")
        Else
            strExpression = CResource.GetResource("DoNotUse", "", "")
        End If
        Return strExpression
    End Function

    ''' <summary>
    ''' The ticket time applies only to server-based modes. For those the raw data is returned
    ''' unchanged; for any other mode the No_Setting text is returned.
    ''' </summary>
    Public Shared Function GetADTicketTime(ByVal strAuthMode As String, ByVal strData As String) As String
        If strAuthMode = "Server" OrElse strAuthMode = "DeviceAndServer" Then
            Return strData
        End If
        Return CResource.GetResource("No_Setting", "", "")
    End Function

    '' Abstract: get Change Develop Process (Update 20130215)
    Public Shared Function GetPermission(ByVal blnPUEnable As Boolean, ByVal blnLogin As Boolean, ByVal isVendorKM As Boolean) As String
        If isVendorKM Then
            Return CResource.GetResource("AfterThePermittingLogin_VendorKM", "", "")
        End If
        If blnPUEnable = True Then
            If blnLogin = True Then
                Return CResource.GetResource("AfterThePermittingLogin", "", "")
            Else
                Return CResource.GetResource("Permission", "", "")
            End If
        Else
            Return CResource.GetResource("NonPermission", "", "")
        End If
    End Function

    '' Update 20140813 New add Start
    '' Abstract: get Color Manage
    Public Shared Function GetColorManage(ByVal strColorManage As String) As String
        Select Case strColorManage
            Case "Black"
                Return CResource.GetResource("ColorManageBlack", "", "")
            Case "Color"
                Return CResource.GetResource("ColorManageColor", "", "")
            Case Else
                Return ""
        End Select
    End Function
    '' Update 20140813 New add End
End Class
End Namespace
