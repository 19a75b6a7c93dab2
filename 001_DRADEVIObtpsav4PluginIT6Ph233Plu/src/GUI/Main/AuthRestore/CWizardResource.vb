' Turns device and authentication settings from the data objects into localized text for display.
' Each shared function maps a Boolean, a string code or an integer mode onto a resource key and
' fetches the text with CResource.GetResource. Most functions return an empty string for codes
' they do not recognise. The two fax functions instead test nested device settings and return a
' Boolean. The class keeps no state, so the functions can be called in any order.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Main.AuthRestore

    Public Class CWizardResource

#Region "パブリック関数の定義"

        ''' <summary>認証方式</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/07/08">
        ''' </History>
        Public Shared Function GetAuthModeDisplayExpression(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting) As String
            Const AUTH_SIMPLE_AUTH_NONE As Integer = 0
            Const AUTH_SIMPLE_AUTH_USERAUTH As Integer = 1
            Const AUTH_SIMPLE_AUTH_USERAUTH_TRACK As Integer = 2
            Const AUTH_SIMPLE_AUTH_TRACKAUTH As Integer = 3
            Const AUTH_SIMPLE_AUTH_TRACKPASSWORDONLY_AUTH As Integer = 4
            Const AUTH_SIMPLE_AUTH_AUTOSWITCH_AUTH As Integer = 6

            ' Maps SimpleAuthenticateMode to text. For example, 3 returns the TrackAccount text
            ' and 2 the user-authentication-and-track text. The value 5, which has no constant
            ' here, and the auto-switch value 6 both return an empty string, as do unknown values.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case AUTH_SIMPLE_AUTH_NONE
                    Return CResource.GetResource("AuthModeSimple_None")
                Case AUTH_SIMPLE_AUTH_TRACKAUTH
                    Return CResource.GetResource("AuthModeSimple_TrackAccount")
                Case AUTH_SIMPLE_AUTH_TRACKPASSWORDONLY_AUTH
                    Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly")
                Case AUTH_SIMPLE_AUTH_USERAUTH
                    Return CResource.GetResource("AuthModeSimple_UserAuth")
                Case AUTH_SIMPLE_AUTH_USERAUTH_TRACK
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack")
                Case AUTH_SIMPLE_AUTH_AUTOSWITCH_AUTH
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>認証方式</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/07/08">
        ''' </History>
        Public Shared Function GetAuthModeDisplayExpression_ZusBK(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting) As String
            Const AUTH_SIMPLE_AUTH_NONE As Integer = 0
            Const AUTH_SIMPLE_AUTH_USERAUTH As Integer = 1
            Const AUTH_SIMPLE_AUTH_USERAUTH_TRACK As Integer = 2
            Const AUTH_SIMPLE_AUTH_TRACKAUTH As Integer = 3
            Const AUTH_SIMPLE_AUTH_TRACKPASSWORDONLY_AUTH As Integer = 4
            Const AUTH_SIMPLE_SERVER_AUTH As Integer = 6
            Const AUTH_SIMPLE_SERVER_AND_TRACK_AUTH As Integer = 7
            Const AUTH_SIMPLE_SERVER_AND_USER_AUTH As Integer = 8
            Const AUTH_SIMPLE_SERVER_AND_USER_AND_TRACK_AUTH As Integer = 9
            Const AUTH_SIMPLE_DEVICE_AND_EXTSERVER_AUTH As Integer = 10
            Const AUTH_SIMPLE_USERAUTH_AND_TRACK_AND_EXTSERVER_AUTH As Integer = 11
            Const AUTH_SIMPLE_AUTOSWITCH_AUTH As Integer = 12

            ' Reads the separate SimpleAuthenticateMode_ZusBK property, whose codes differ from
            ' the function above. Here 6 means server authentication and auto switch is 12, so the
            ' same number gives different text in the two functions. Codes 5 and 12 and unknown
            ' values return an empty string.
            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case AUTH_SIMPLE_AUTH_NONE
                    Return CResource.GetResource("AuthModeSimple_None")
                Case AUTH_SIMPLE_AUTH_TRACKAUTH
                    Return CResource.GetResource("AuthModeSimple_TrackAccount")
                Case AUTH_SIMPLE_AUTH_TRACKPASSWORDONLY_AUTH
                    Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly")
                Case AUTH_SIMPLE_AUTH_USERAUTH
                    Return CResource.GetResource("AuthModeSimple_UserAuth")
                Case AUTH_SIMPLE_AUTH_USERAUTH_TRACK
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack")
                Case AUTH_SIMPLE_DEVICE_AND_EXTSERVER_AUTH
                    Return CResource.GetResource("AuthModeSimple_DeviceAndExtServer")
                Case AUTH_SIMPLE_USERAUTH_AND_TRACK_AND_EXTSERVER_AUTH
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndExtServer")
                Case AUTH_SIMPLE_SERVER_AUTH
                    Return CResource.GetResource("AuthModeSimple_Server")
                Case AUTH_SIMPLE_SERVER_AND_TRACK_AUTH
                    Return CResource.GetResource("AuthModeSimple_TrackAndServer")
                Case AUTH_SIMPLE_SERVER_AND_USER_AUTH
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndServer")
                Case AUTH_SIMPLE_SERVER_AND_USER_AND_TRACK_AUTH
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndServer")
                Case AUTH_SIMPLE_AUTOSWITCH_AUTH
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>USERカウンタ</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/07/08">
        ''' </History>
        Public Shared Function GetUSerCounter(ByVal objAuthentication As DataObjectV751.Device.CAuthentication) As String

            Dim intTrack As Integer
            ' The text is the user maximum followed by the track maximum. For example, 1000 users
            ' and 300 tracks give 1000 / 300.
            intTrack = CTrack.GetMaxCount(objAuthentication)
            Return (CUser.GetMaxCount(objAuthentication)).ToString & " / " & intTrack.ToString

        End Function

        ''' <summary>制限時動作</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/07/08">
        ''' </History>
        Public Shared Function GetLimitAction(ByVal strLimitAction As String) As String

            ' Matching is case-sensitive, so a lower-case code such as passing returns an empty
            ' string.
            Select Case strLimitAction
                Case "Passing"
                    Return CResource.GetResource("LimitAction_Passing")
                Case "NoPassing"
                    Return CResource.GetResource("LimitAction_NoPassing")
                Case "Delete"
                    Return CResource.GetResource("LimitAction_Delete")
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>指紋認証デバイスへの接続状態</summary>
        ''' <remarks></remarks>
        Public Shared Function GetWithUserAuthentication(ByVal blnWithUserAuthentication As Boolean, _
                                                         ByVal sCanWithUserAuthentication As String) As String

            ' There are three results. The flag False gives the disabled text. When the flag is
            ' True, UserSelect gives the user-select text and any other value gives the enabled
            ' text. sCanWithUserAuthentication is read only when the flag is True, and then it
            ' must not be Nothing, because Equals is called on it.
            If blnWithUserAuthentication Then
                If sCanWithUserAuthentication.Equals("UserSelect") Then
                    Return CResource.GetResource("ConnectUserSelect")
                Else
                    Return CResource.GetResource("ConnectEnabled")
                End If
            Else
                Return CResource.GetResource("ConnectDisabled")
            End If

        End Function

        ''' <summary>ログアウト警告メッセージの表示設定</summary>
        ''' <remarks></remarks>
        Public Shared Function GetLogoutDisplaySetting(ByVal blnLogoutDisplaySetting As Boolean) As String

            ' True maps to the Anonymous_YES resource text and False to Anonymous_NO.
            If blnLogoutDisplaySetting Then
                Return CResource.GetResource("Anonymous_YES")
            Else
                Return CResource.GetResource("Anonymous_NO")
            End If
        End Function

        ''' <summary>送り先アドレス制限有無</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/07/08">
        ''' </History>
        Public Shared Function GetSendAddressLimit(ByVal blnSendAddressLimit As Boolean) As String

            If blnSendAddressLimit Then
                Return CResource.GetResource("LimitsMessage")
            End If

            Return CResource.GetResource("NotLimitsMessage")

        End Function

        ''' <summary>Enable/Disable</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/09/14">
        ''' </History>
        Public Shared Function GetEnableDisable(ByVal blnState As Boolean) As String
            ' As in the other Boolean helpers here, True returns early and False falls through to
            ' the second resource.
            If blnState Then
                Return CResource.GetResource("Enabled")
            End If
            Return CResource.GetResource("Disabled")
        End Function

        ''' <summary>不許可/許可 001-02-008-039</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/09/27">
        ''' </History>
        Public Shared Function GetUseDoNotUse(ByVal blnState As Boolean) As String
            ' True gives the DoUse text and False the DoNotUse text.
            If blnState Then
                Return CResource.GetResource("DoUse")
            End If
            Return CResource.GetResource("DoNotUse")
        End Function

        ''' <summary>不許可/許可</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/11/08">
        ''' </History>
        Public Shared Function GetPermissionDisapproval(ByVal blnState As Boolean) As String
            If blnState Then
                Return CResource.GetResource("Permission")
            End If
            Return CResource.GetResource("Disapproval")
        End Function

        ''' <summary>Differ from device commander case is data of Black only.</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/01/28">
        ''' </History>
        Public Shared Function GetEnableDisableBlackOnly(ByVal strState As String) As String
            ' Stays False if TryParse fails. Its value is read only after a successful parse.
            Dim blnState As Boolean = False
            ' TryParse accepts True or False in any letter case, ignoring surrounding spaces, and
            ' maps them to Enabled or Disabled. Other text is compared case-insensitively with
            ' BlackOnly, so blackonly returns the black-only text. Anything else, such as 1,
            ' returns an empty string. strState must not be Nothing, because the fallback calls
            ' ToUpper on it.
            If Boolean.TryParse(strState, blnState) Then
                If blnState Then
                    Return CResource.GetResource("Enabled")
                End If
                Return CResource.GetResource("Disabled")
                'K-AIMPEX-530 Start 
            Else
                If strState.ToUpper.Equals("BlackOnly".ToUpper) Then
                    Return CResource.GetResource("EnableBlackOnly")
                End If
                'K-AIMPEX-530 end 
            End If
            Return ""
        End Function

        ''' <summary>オプション有無 strStateの内容が固定のためUpperにて比較を行う。</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/10/04">
        ''' </History>
        Public Shared Function IsInstaled(ByVal strState As String) As String
            ' Only text equal to True, ignoring case, counts as installed. For example, TRUE or
            ' true give the installed text, while 1, Yes or an empty string give the not-installed
            ' text. ToUpper is called on strState, so it must not be Nothing.
            If strState.ToUpper().Equals(Boolean.TrueString.ToUpper()) Then
                Return CResource.GetResource("Message_DeviceOption_Installed")
            Else
                Return CResource.GetResource("Message_DeviceOption_NotInstalled")
            End If
        End Function

        ''' <summary>オプション有無</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/10/05">
        ''' </History>
        Public Shared Function IsInstaled(ByVal blnState As Boolean) As String
            If blnState Then
                Return CResource.GetResource("Message_DeviceOption_Installed")
            Else
                Return CResource.GetResource("Message_DeviceOption_NotInstalled")
            End If
        End Function

        ''' <summary>認証方式 002-01-004-047</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/11/10">
        ''' </History>
        Public Shared Function GetAuthType(ByVal strAuthType As String) As String
            ' The match is exact and case-sensitive. DeviceAndExtServer takes its text from the
            ' AuthModeSimple_UserAuthAndExtServer key rather than an AuthType_ key.
            Select Case strAuthType
                Case "Device"
                    Return CResource.GetResource("AuthType_Device")
                Case "Server"
                    Return CResource.GetResource("AuthType_Server")
                Case "DeviceAndServer"
                    Return CResource.GetResource("AuthType_DeviceAndServer")
                Case "DeviceAndExtServer"
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndExtServer")
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>SIP-FaxがSOAPでサポートされているか2012/04/05の時点でFaxが使用できない(仕様-SOAP-49) K-AIMPEX-499</summary>
        ''' <remarks></remarks>
        ''' <History Date="2012/04/05">
        ''' </History>
        Public Shared Function IsSupportSipFax(ByVal objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting) As Boolean
            Try
                ' The argument is not read, and False is returned for every input.
                Return False '2012/04/05の時点でFaxが使用できない(仕様-SOAP-49) K-AIMPEX-499
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Faxがサポートされていて、SIP-Faxがオペレーションパネル上で有効かつ、宛先設定がIPアドレスFaxになっていることを判定する K-AIMPEX-499</summary>
        ''' <remarks></remarks>
        ''' <History Date="2012/04/05">
        ''' </History>
        Public Shared Function IsSupportIPAddressFax(ByVal objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting) As Boolean
            Try
                ' AndAlso binds tighter than OrElse, so the test is IsSupportFax OrElse
                ' (IsPrefixSuffix AndAlso Hdd.IsInstalled). A device with fax support passes on
                ' that alone, while one without it needs both prefix/suffix and an installed HDD.
                If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax OrElse _
                   objDeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix AndAlso _
                   objDeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    ' Once past the first test, the result depends only on the destination type
                    ' being exactly IPAddressFax.
                    If objDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Catch ex As Exception
                ' Any exception, such as a Nothing object along the property chain, gives False
                ' instead of propagating.
                Return False
            End Try
        End Function

        ''' <summary>機器認証方式 002-01-004-047</summary>
        ''' <remarks></remarks>
        ''' <History Date="2011/11/10">
        ''' </History>
        Public Shared Function GetAuthMethod(ByVal strDeviceAuthMethod As String) As String
            ' Case-sensitive match on the device authentication method. Unknown methods return an
            ' empty string.
            Select Case strDeviceAuthMethod
                Case "None"
                    Return CResource.GetResource("DeviceAuthMethod_None")
                Case "BiometricAuth"
                    Return CResource.GetResource("DeviceAuthMethod_BiometricAuth")
                Case "CardAuth"
                    Return CResource.GetResource("DeviceAuthMethod_CardAuth")
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>パブリックボックス容量制限</summary>
        ''' <remarks></remarks>
        Public Shared Function GetPublicBoxLimit(ByVal isLimitOn As Boolean, ByVal strLimit As String) As String

            ' When the limit is on, the limit text is appended unchanged after a colon; for
            ' example, a limit of 500 gives the enabled text followed by :500. The limit string is
            ' ignored when the limit is off.
            If isLimitOn Then
                Return CResource.GetResource("Enabled") & ":" & strLimit
            End If

            Return CResource.GetResource("Disabled")

        End Function

        ''' <summary>機器認証方式(タイプ)</summary>
        ''' <remarks></remarks>
        Public Shared Function GetAuthMethod_Type(ByVal AuthDeviceSetting As DataObjectV751.Device.AdminSetting.Permanent.CAuthDeviceSetting) As String

            ' Picks the text in two levels. The method selects the biometric or card settings, and
            ' that setting's action string selects the text. Any unmatched method or action
            ' returns an empty string.
            Select Case AuthDeviceSetting.DeviceAuthMethod
                Case "BiometricAuth" '2:生体認証
                    ' OneOnMulti is handled before the inner Select, which covers the two
                    ' remaining biometric actions.
                    If AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMulti" Then
                        Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti")
                    End If

                    Select Case AuthDeviceSetting.BiometricAuthSetting.BioActionSetting
                        Case "OneOnOne"
                            Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne")
                        Case "OneOnMultiPINCodeAuth"
                            Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMultiPINCodeAuth")
                        Case Else
                            Return ""
                    End Select
                Case "CardAuth" '3:カード認証
                    ' Follows the same pattern as the biometric branch: CardOnly is tested first,
                    ' then the two other card actions.
                    If AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardOnly" Then
                        Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly")
                    End If

                    Select Case AuthDeviceSetting.CardAuthSetting.CardActionSetting
                        Case "CardWithPassword"
                            Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword")
                        Case "ICCardAuthPINCodeAuth"
                            Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_ICCardAuthPINCodeAuth")
                        Case Else
                            Return ""
                    End Select
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>保留印刷</summary>
        ''' <remarks></remarks>
        Public Shared Function GetHoldPrinter(ByVal strPrinterJobStoreMode As String) As String

            ' Only the exact string On counts as use. Off, lower-case on or Nothing all give the
            ' do-not-use text.
            If strPrinterJobStoreMode = "On" Then
                Return CResource.GetResource("DoUse")
            End If

            Return CResource.GetResource("DoNotUse")
        End Function

        ''' <summary>PC-AD切断チケットの残り時間</summary>
        ''' <remarks></remarks>
        Public Shared Function GetADTicketTime(ByVal strAuthMode As String, ByVal strData As String) As String
            'ユーザ認証方式が「サーバ認証」or「機器とサーバ」の場合に表示
            If strAuthMode = "Server" OrElse strAuthMode = "DeviceAndServer" Then
                ' For Server or DeviceAndServer the ticket time is returned as given, without
                ' formatting. Any other mode, including DeviceAndExtServer, shows the No_Setting
                ' text.
                Return strData
            Else
                Return CResource.GetResource("No_Setting")
            End If

        End Function

        ''' <summary>020-01-010-014</summary>
        ''' <remarks></remarks>
        Public Shared Function GetPermission(ByVal blnPUEnable As Boolean, ByVal blnLogin As Boolean, ByVal isVendorKM As Boolean) As String
            ' The vendor flag is tested first and overrides the other two. For example, vendor
            ' False, PU enabled and login True gives the after-login text, and PU disabled gives
            ' NonPermission whatever the login flag is.
            If isVendorKM Then
                Return CResource.GetResource("AfterThePermittingLogin_VendorKM")
            End If
            If blnPUEnable Then
                If blnLogin Then
                    Return CResource.GetResource("AfterThePermittingLogin")
                Else
                    Return CResource.GetResource("Permission")
                End If
            Else
                Return CResource.GetResource("NonPermission")
            End If

        End Function

        ''' <summary>カラー管理</summary>
        ''' <remarks></remarks>
        Public Shared Function GetColorManage(ByVal strColorManage As String) As String
            ' Case-sensitive match on Black or Color. Other values return an empty string.
            Select Case strColorManage
                Case "Black"
                    Return CResource.GetResource("ColorManageBlack")
                Case "Color"
                    Return CResource.GetResource("ColorManageColor")
                Case Else
                    Return ""
            End Select
        End Function

#End Region

    End Class

End Namespace
