' Turns authentication-mode enum values into the localized text the wizard shows, and holds the
' wizard's success and failure messages. Both mapping functions look up a fixed resource key per
' enum member through Library.CResource.GetResource. They return an empty string for None or any
' value not listed. The _ZusBK variant covers a wider set of modes that add server and
' external-server combinations.
Namespace GUI.Main.ChangeAuthMode

    Public Class CWizardResource
        ''' <summary>
        ''' Shared field initializers run once, so these two texts are fetched when the class's
        ''' shared fields are first initialized and are not looked up again afterwards.
        ''' </summary>
        Public Shared SuccessMessage As String = Library.CResource.GetResource("Complete_Write_NewAuthMode", "", "")
        Public Shared FailsMessage As String = Library.CResource.GetResource("Failed_Write_NewAuthMode", "", "")
        ''' <summary>
        ''' Maps the simple mode enum to display text. Its keys match the ones the _ZusBK variant
        ''' uses for the same members, except UserAuthAndTrack, so the shared modes read the same in
        ''' both lists.
        ''' </summary>
        Public Shared Function GetAuthModeDisplayExpression(ByVal SimpleAuthenticateMode As v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple) As String
            Select Case (SimpleAuthenticateMode)
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.Disable
                    Return Library.CResource.GetResource("AuthModeSimple_None", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackAccount
                    Return Library.CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    Return Library.CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuth_Device
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuth_Device", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.MiddleServer
                    Return Library.CResource.GetResource("AuthModeSimple_MiddleServer", "", "")
                ' None and any unlisted value both give an empty string, which callers receive as
                ' blank text rather than an error.
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple.None
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Same lookup for the extended enum. For example, UserAuthAndTrack resolves the key
        ''' AuthModeSimple_UserAuthAndTrack_ZusBK here but AuthModeSimple_UserAuthAndTrack in the
        ''' simple version, so the two can word that mode differently.
        ''' </summary>
        Public Shared Function GetAuthModeDisplayExpression_ZusBK(ByVal SimpleAuthenticateMode_ZusBK As v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK) As String
            Select Case (SimpleAuthenticateMode_ZusBK)
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Disable
                    Return Library.CResource.GetResource("AuthModeSimple_None", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                    Return Library.CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                    Return Library.CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_Device
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuth_Device", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrack_ZusBK", "", "")
                ' Server, TrackAndServer, UserAuthAndTrackAndServer, UserAuthAndServer and the two
                ' ExtServer members have no counterpart in the simple mapping, and each uses its
                ' own resource key.
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Server
                    Return Library.CResource.GetResource("AuthModeSimple_Server", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.TrackAndServer
                    Return Library.CResource.GetResource("AuthModeSimple_TrackAndServer", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrackAndServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndServer", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndServer", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.MiddleServer
                    Return Library.CResource.GetResource("AuthModeSimple_MiddleServer", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndExtServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndExtServer", "", "")
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrackAndExtServer
                    Return Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrackAndExtServer", "", "")
                ' None has the value of Disable, so the Disable case above answers it first.
                Case v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.None
                    Return ""
                ' Values outside the listed members, for instance an integer cast into the enum,
                ' fall here and give an empty string instead of throwing.
                Case Else
                    Return ""
            End Select
        End Function

    End Class
End Namespace
