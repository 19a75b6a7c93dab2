Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth
    ''' <summary>
    ''' Definition items of AuthSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAuthSetting
        ''' <summary>
        ''' Each property starts as a New group object, and Copy and Equals read all six without a
        ''' Nothing check, so none of them may be set to Nothing.
        ''' </summary>
        Public Property CommonMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CCommonMode
        Public Property AuthMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CAuthMode
        Public Property TrackMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CTrackMode
        Public Property StrengthenAuthSetting As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CStrengthenAuthSetting
        Public Property AuthDataSearch As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CAuthDataSearch
        Public Property PrintEasyAuthentication As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CPrintEasyAuthentication

        ''' <summary>
        ''' The result is a new CAuthSetting whose six groups are whatever each group's Copy
        ''' returns; this class adds no copying logic of its own.
        ''' </summary>
        Public Function Copy() As CAuthSetting
            Dim objCopy As New CAuthSetting
            objCopy.CommonMode = Me.CommonMode.Copy()
            objCopy.AuthMode = Me.AuthMode.Copy()
            objCopy.TrackMode = Me.TrackMode.Copy()
            objCopy.StrengthenAuthSetting = Me.StrengthenAuthSetting.Copy()
            objCopy.AuthDataSearch = Me.AuthDataSearch.Copy()
            objCopy.PrintEasyAuthentication = Me.PrintEasyAuthentication.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Returns False at the first differing group, checking CommonMode first and
        ''' PrintEasyAuthentication last; objInfo must not be Nothing. Being an Overloads, it is not
        ''' reached by callers that go through Object.Equals, such as default collection lookups.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthSetting) As Boolean
            If Me.CommonMode.Equals(objInfo.CommonMode) = False Then Return False
            If Me.AuthMode.Equals(objInfo.AuthMode) = False Then Return False
            If Me.TrackMode.Equals(objInfo.TrackMode) = False Then Return False
            If Me.StrengthenAuthSetting.Equals(objInfo.StrengthenAuthSetting) = False Then Return False
            If Me.AuthDataSearch.Equals(objInfo.AuthDataSearch) = False Then Return False
            If Me.PrintEasyAuthentication.Equals(objInfo.PrintEasyAuthentication) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
