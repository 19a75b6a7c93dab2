' Supplies the localized strings the authentication-mode wizard shows: the success and failure
' messages for writing the new mode, and a display name for a simple authentication mode. Each
' text comes from Library.CResource.GetResource by key, with two empty extra arguments. There are
' two lookups, one for EAuthModeSimple and one for EAuthModeSimple_ZusBK; they share several keys,
' but the ZusBK lookup covers more combined modes.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Namespace GUI.Main.ChangeAuthMode
	Public Class CWizardResource
		''' <summary>
		''' Shared field initializers run once, when the class is first used, so these two messages
		''' are fetched a single time and then reused for every later read.
		''' </summary>
		Public Shared SuccessMessage As String = Library.CResource.GetResource("Complete_Write_NewAuthMode", "", "")
        Public Shared FailsMessage As String = Library.CResource.GetResource("Failed_Write_NewAuthMode", "", "")

        Public Shared Function GetAuthModeDisplayExpression(ByVal SimpleAuthenticateMode As CAuthSetting.EAuthModeSimple) As String
            ' Several enum names do not match their resource keys: ExternalServer reads the
            ' TrackAccount text and Server reads the TrackPasswordOnly text, so go by the enum
            ' value, not the key name, when changing a label.
            Select Case SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.ExternalServer    '利用中のバグ修正によるレジストリ取得内容変更
                    Return Library.CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case CAuthSetting.EAuthModeSimple.MiddleServer
                    Return Library.CResource.GetResource("AuthModeSimple_MiddleServer", "", "")
                Case CAuthSetting.EAuthModeSimple.None  '利用中のバグ修正によるレジストリ取得内容変更
                    Return Library.CResource.GetResource("AuthModeSimple_None", "", "")
                Case CAuthSetting.EAuthModeSimple.Server    '利用中のバグ修正によるレジストリ取得内容変更
                    Return Library.CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case CAuthSetting.EAuthModeSimple.Device
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuth_Device", "", "")
                Case CAuthSetting.EAuthModeSimple.DeviceAndServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
                ' MFP, like any value without its own case, gives an empty string, so callers get
                ' no label rather than an error.
                Case CAuthSetting.EAuthModeSimple.MFP
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function

        '@@@ZUSへのIF変更に伴う変数修正
        Public Shared Function GetAuthModeDisplayExpression_ZusBK(ByVal SimpleAuthenticateMode_ZusBK As CAuthSetting.EAuthModeSimple_ZusBK) As String
            ' Same pattern as the EAuthModeSimple lookup but over the wider ZusBK set;
            ' ExternalServer, None, Device and MiddleServer share keys with it, TrackPasswordOnly
            ' uses the key that Server uses there, and DeviceAndServer has its own _ZusBK key.
            Select Case SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.ExternalServer    '利用中のバグ修正によるレジストリ取得内容変更
                    Return Library.CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.None  '利用中のバグ修正によるレジストリ取得内容変更
                    Return Library.CResource.GetResource("AuthModeSimple_None", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly    '利用中のバグ修正によるレジストリ取得内容変更
                    Return Library.CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.Device
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuth_Device", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAndServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrack_ZusBK", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.ServerOnly
                    ' ServerOnly reads AuthModeSimple_Server, a key the EAuthModeSimple lookup
                    ' never uses.
                    Return Library.CResource.GetResource("AuthModeSimple_Server", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.ServerAndExternalServer
                    Return Library.CResource.GetResource("AuthModeSimple_TrackAndServer", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAndServerAndExternalServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndServer", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAndServerOnly
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndServer", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.MiddleServer
                    Return Library.CResource.GetResource("AuthModeSimple_MiddleServer", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAndExternalServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndExtServer", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.DeviceAndServerAndOthers
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndExtServer", "", "")
                ' MFP is also the initial AffterSimpleAuthenticateMode in CWizardSetting, so a
                ' mode that was never chosen displays as an empty string.
                Case CAuthSetting.EAuthModeSimple_ZusBK.MFP
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function

    End Class
End Namespace
